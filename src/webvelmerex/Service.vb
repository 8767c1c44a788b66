Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace webvelmerex
    
    ''' <summary>
    ''' Client for the ServiceSoap binding of the remote service. Every operation has a blocking
    ''' form and a background form, and the background form reports through one reused callback
    ''' field and one completion event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.7905"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One callback per operation, kept in a field so repeated background calls share the same
        ''' delegate.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing until registrar_serialAsync first runs; the blocking registrar_serial
        ''' never reads or sets it.
        ''' </summary>
        Private registrar_serialOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnliberacaoOperationCompleted once liberacaoAsync has been called,
        ''' and every later background liberacao call shares it.
        ''' </summary>
        Private liberacaoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with Onliberacao_versaoOperationCompleted; each liberacao_versaoAsync call passes
        ''' this same field to InvokeAsync.
        ''' </summary>
        Private liberacao_versaoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled lazily by listanegraAsync, so an instance that only makes blocking calls never
        ''' creates this delegate.
        ''' </summary>
        Private listanegraOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Concurrent listanegra_versaoAsync calls all complete through this one delegate and are
        ''' told apart only by the UserState they carry.
        ''' </summary>
        Private listanegra_versaoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes finished validacao_rensara background calls to
        ''' Onvalidacao_rensaraOperationCompleted.
        ''' </summary>
        Private validacao_rensaraOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for instalacao_demoAsync, the only background operation here whose argument is
        ''' a String rather than a DataSet.
        ''' </summary>
        Private instalacao_demoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created on the first buscar_veiculo_codigoAsync call and never cleared for the life of
        ''' the instance.
        ''' </summary>
        Private buscar_veiculo_codigoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the buscar_veiculo_codigo field even though both operations share
        ''' argument and result types, so each raises its own event.
        ''' </summary>
        Private buscar_veiculo_codigofipeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by grafico_fipeAsync, whose completion carries a DataSet built from the response.
        ''' </summary>
        Private grafico_fipeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for HoraServidorAsync, which sends no arguments but still needs this delegate
        ''' set before InvokeAsync runs.
        ''' </summary>
        Private HoraServidorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the registrar_serial callback, so completions of the two operations never
        ''' reach each other's event.
        ''' </summary>
        Private registrar_serial_licencaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adding an operation follows the same shape: a field like this, an event, and the
        ''' blocking, background and completion methods that use them.
        ''' </summary>
        Private validacao_rensara_licencaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once credentials have been chosen deliberately. While it is False, the Url
        ''' setter may switch default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the endpoint and decides the initial credential mode; every new instance starts
        ''' from the same settings value until Url is changed.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so MyBase.Url exists when the shadowed Url setter
            ' reads it during the assignment below.
            MyBase.New
            ' The endpoint comes from application settings and is assigned through the shadowed
            ' Url property. At this point the explicit-credentials flag still holds its default of
            ' False.
            Me.Url = My.MySettings.Default.RensaRa_webvelmerex_Service
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Only a local endpoint gets default credentials here; for a remote one the base
                ' class value is left untouched.
                Me.UseDefaultCredentials = true
                ' This must come after the assignment above, because the shadowed
                ' UseDefaultCredentials setter marks the value as explicit. Clearing the flag here
                ' keeps the choice automatic, so the Url setter can still undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential choice is pinned, so later Url changes
                ' never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadowed so that changing the endpoint can also adjust UseDefaultCredentials.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter adds nothing, so reading Url shows the base value even after a caller
                ' holding a base-typed reference changed it.
                Return MyBase.Url
            End Get
            Set
                ' This check reads the current URL before the new one is stored, so it must stay
                ' ahead of the assignment below. Default credentials are dropped only when moving
                ' from a local endpoint to a non-local one, and only if nobody has set
                ' UseDefaultCredentials directly. Moving back to a local endpoint does not turn
                ' them on again.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written to the base property, not the shadowed one, so the explicit flag
                    ' stays False. Trace: built with localhost:8080, UseDefaultCredentials is True
                    ' and the flag False; assigning a remote URL finds old local, flag False and
                    ' new not local, so this line sets it False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Because AndAlso stops early, the new value is parsed only when the first two
                ' conditions hold; only then can a value the Uri constructor rejects throw before
                ' this line and leave the old URL in place.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides, so code holding this object as a
        ''' SoapHttpClientProtocol sets the base property directly and the flag is not set; the same
        ''' applies to Url and its credential adjustment.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is stored before the flag is set, and outside the constructor
                ' nothing ever sets the flag back to False.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even False, pins the choice, and the Url setter stops adjusting
                ' credentials from then on.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only for calls started through the matching Async method. The blocking methods
        ''' return their result directly instead.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        ''' <summary>
        ''' Raised from Onregistrar_serialOperationCompleted on the context captured when
        ''' registrar_serialAsync started.
        ''' </summary>
        Public Event registrar_serialCompleted As registrar_serialCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attached after liberacaoAsync starts still receive the outcome, because the
        ''' handler list is read only when the call completes.
        ''' </summary>
        Public Event liberacaoCompleted As liberacaoCompletedEventHandler
        
        ''' <summary>
        ''' If every handler is removed before completion, the liberacao_versao outcome is
        ''' discarded, since the raising method checks for handlers first.
        ''' </summary>
        Public Event liberacao_versaoCompleted As liberacao_versaoCompletedEventHandler
        
        ''' <summary>
        ''' One event serves every outstanding listanegraAsync call, so handlers must use UserState
        ''' to tell the calls apart.
        ''' </summary>
        Public Event listanegraCompleted As listanegraCompletedEventHandler
        
        ''' <summary>
        ''' Only listanegra_versaoAsync leads here; a blocking listanegra_versao call never raises
        ''' it.
        ''' </summary>
        Public Event listanegra_versaoCompleted As listanegra_versaoCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per completed validacao_rensaraAsync call, including calls that failed or
        ''' were cancelled.
        ''' </summary>
        Public Event validacao_rensaraCompleted As validacao_rensaraCompletedEventHandler
        
        ''' <summary>
        ''' Its event arguments receive the raw Results array from the call rather than an already
        ''' converted Boolean.
        ''' </summary>
        Public Event instalacao_demoCompleted As instalacao_demoCompletedEventHandler
        
        ''' <summary>
        ''' Each completion reaches every attached handler, in the order the handlers were added.
        ''' </summary>
        Public Event buscar_veiculo_codigoCompleted As buscar_veiculo_codigoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from buscar_veiculo_codigoCompleted; a handler on one never hears about calls
        ''' to the other.
        ''' </summary>
        Public Event buscar_veiculo_codigofipeCompleted As buscar_veiculo_codigofipeCompletedEventHandler
        
        ''' <summary>
        ''' The DataSet result travels to handlers inside the Results array passed to the event
        ''' arguments.
        ''' </summary>
        Public Event grafico_fipeCompleted As grafico_fipeCompletedEventHandler
        
        ''' <summary>
        ''' HoraServidorAsync sends no arguments, so UserState is the only way to match a completion
        ''' to its request.
        ''' </summary>
        Public Event HoraServidorCompleted As HoraServidorCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run in the SynchronizationContext that was current when
        ''' registrar_serial_licencaAsync was called.
        ''' </summary>
        Public Event registrar_serial_licencaCompleted As registrar_serial_licencaCompletedEventHandler
        
        ''' <summary>
        ''' Like every event here, it is tied to exactly one operation through that operation's
        ''' completion method.
        ''' </summary>
        Public Event validacao_rensara_licencaCompleted As validacao_rensara_licencaCompletedEventHandler
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the server's contract exactly. With
        ''' document/literal wrapped style, the request element is named after the operation and
        ''' holds the arguments as child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelloWorld", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' Invoke finds the SOAP metadata by this method name, so the string must match the
            ' name of the method carrying SoapDocumentMethodAttribute. Renaming one without the
            ' other breaks the call. The empty array means the operation takes no arguments.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            ' results(0) holds the return value; CType on a Nothing element gives Nothing rather
            ' than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with no userState, so the completion event reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            ' The completion delegate is created on first use and reused by every later background
            ' call of this operation.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions return to the object that
                ' started the call.
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' The userState is handed back in the completion arguments. It is also the key that
            ' CancelAsync uses to pick out this particular call.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the SynchronizationContext captured when the call started. A call started
        ''' on a Windows Forms UI thread therefore reports back on that thread.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome of the call, including any error, is dropped
            ' without notice.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                ' Error, Cancelled and UserState are passed through alongside the results, so
                ' handlers must check them before relying on the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on; no conversion to String happens in this
                ' method.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet is written into the request under an element named after the parameter, so
        ''' renaming dsSerial changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/registrar_serial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function registrar_serial(ByVal dsSerial As System.Data.DataSet) As String
            ' Blocks until the response arrives. Arguments must be listed in the same order as the
            ' method's parameters. A SOAP fault returned by the server is raised here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("registrar_serial", New Object() {dsSerial})
            ' The response element has already been turned into the declared return type, so this
            ' conversion only casts it to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Calls started through this overload all carry Nothing as UserState, so none of them has
        ''' a distinct key for CancelAsync.
        ''' </summary>
        Public Overloads Sub registrar_serialAsync(ByVal dsSerial As System.Data.DataSet)
            Me.registrar_serialAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub registrar_serialAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            ' Checked on every call, but only the first call writes the field.
            If (Me.registrar_serialOperationCompleted Is Nothing) Then
                Me.registrar_serialOperationCompleted = AddressOf Me.Onregistrar_serialOperationCompleted
            End If
            ' Returns at once; the reply arrives later through
            ' Onregistrar_serialOperationCompleted.
            Me.InvokeAsync("registrar_serial", New Object() {dsSerial}, Me.registrar_serialOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion arguments that the base class builds for a registrar_serialAsync
        ''' call.
        ''' </summary>
        Private Sub Onregistrar_serialOperationCompleted(ByVal arg As Object)
            If (Not (Me.registrar_serialCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class hands callbacks passed to InvokeAsync an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent registrar_serialCompleted(Me, New registrar_serialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as registrar_serial, one DataSet in and a String out; only the SOAP action
        ''' and element names set the two apart on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/liberacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function liberacao(ByVal dsSerial As System.Data.DataSet) As String
            ' A server fault surfaces here as SoapException and a transport failure as
            ' WebException, before results is assigned.
            Dim results() As Object = Me.Invoke("liberacao", New Object() {dsSerial})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub liberacaoAsync(ByVal dsSerial As System.Data.DataSet)
            Me.liberacaoAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub liberacaoAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.liberacaoOperationCompleted Is Nothing) Then
                Me.liberacaoOperationCompleted = AddressOf Me.OnliberacaoOperationCompleted
            End If
            ' The argument array is built fresh for each call, so concurrent liberacaoAsync calls
            ' never share it.
            Me.InvokeAsync("liberacao", New Object() {dsSerial}, Me.liberacaoOperationCompleted, userState)
        End Sub
        
        Private Sub OnliberacaoOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field lets the method skip building event arguments when
            ' no one is listening.
            If (Not (Me.liberacaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent liberacaoCompleted(Me, New liberacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes and returns the same types as liberacao but is a separate server operation with
        ''' its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/liberacao_versao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function liberacao_versao(ByVal dsSerial As System.Data.DataSet) As String
            Dim results() As Object = Me.Invoke("liberacao_versao", New Object() {dsSerial})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub liberacao_versaoAsync(ByVal dsSerial As System.Data.DataSet)
            Me.liberacao_versaoAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub liberacao_versaoAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.liberacao_versaoOperationCompleted Is Nothing) Then
                Me.liberacao_versaoOperationCompleted = AddressOf Me.Onliberacao_versaoOperationCompleted
            End If
            Me.InvokeAsync("liberacao_versao", New Object() {dsSerial}, Me.liberacao_versaoOperationCompleted, userState)
        End Sub
        
        Private Sub Onliberacao_versaoOperationCompleted(ByVal arg As Object)
            If (Not (Me.liberacao_versaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is passed through unchanged, so a cancelled liberacao_versaoAsync call
                ' still reaches handlers.
                RaiseEvent liberacao_versaoCompleted(Me, New liberacao_versaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/listanegra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listanegra(ByVal dsSerial As System.Data.DataSet) As String
            Dim results() As Object = Me.Invoke("listanegra", New Object() {dsSerial})
            ' Returns whatever String the server put in the response; this client does not check
            ' its content.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub listanegraAsync(ByVal dsSerial As System.Data.DataSet)
            Me.listanegraAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub listanegraAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.listanegraOperationCompleted Is Nothing) Then
                Me.listanegraOperationCompleted = AddressOf Me.OnlistanegraOperationCompleted
            End If
            ' The operation name here must match the one in listanegra's Invoke call and the
            ' method name, since InvokeAsync looks up the same SOAP metadata.
            Me.InvokeAsync("listanegra", New Object() {dsSerial}, Me.listanegraOperationCompleted, userState)
        End Sub
        
        Private Sub OnlistanegraOperationCompleted(ByVal arg As Object)
            If (Not (Me.listanegraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listanegraCompleted(Me, New listanegraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Set apart from listanegra on the wire only by its SOAP action and element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/listanegra_versao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function listanegra_versao(ByVal dsSerial As System.Data.DataSet) As String
            Dim results() As Object = Me.Invoke("listanegra_versao", New Object() {dsSerial})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub listanegra_versaoAsync(ByVal dsSerial As System.Data.DataSet)
            Me.listanegra_versaoAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub listanegra_versaoAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.listanegra_versaoOperationCompleted Is Nothing) Then
                Me.listanegra_versaoOperationCompleted = AddressOf Me.Onlistanegra_versaoOperationCompleted
            End If
            ' Completion runs on the context captured here; when it starts from a thread with no
            ' SynchronizationContext, the event runs on a thread-pool thread.
            Me.InvokeAsync("listanegra_versao", New Object() {dsSerial}, Me.listanegra_versaoOperationCompleted, userState)
        End Sub
        
        Private Sub Onlistanegra_versaoOperationCompleted(ByVal arg As Object)
            If (Not (Me.listanegra_versaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent listanegra_versaoCompleted(Me, New listanegra_versaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A DataSet argument is written as its schema plus its data, so the server receives column
        ''' types as well as rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/validacao_rensara", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function validacao_rensara(ByVal dsSerial As System.Data.DataSet) As String
            Dim results() As Object = Me.Invoke("validacao_rensara", New Object() {dsSerial})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub validacao_rensaraAsync(ByVal dsSerial As System.Data.DataSet)
            Me.validacao_rensaraAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub validacao_rensaraAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.validacao_rensaraOperationCompleted Is Nothing) Then
                Me.validacao_rensaraOperationCompleted = AddressOf Me.Onvalidacao_rensaraOperationCompleted
            End If
            ' validacao_rensaraAsync and validacao_rensara_licencaAsync use different callbacks
            ' and events, even though both send dsSerial.
            Me.InvokeAsync("validacao_rensara", New Object() {dsSerial}, Me.validacao_rensaraOperationCompleted, userState)
        End Sub
        
        Private Sub Onvalidacao_rensaraOperationCompleted(ByVal arg As Object)
            If (Not (Me.validacao_rensaraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent validacao_rensaraCompleted(Me, New validacao_rensaraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that takes a String; wc_prefixo becomes a request element of
        ''' that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/instalacao_demo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function instalacao_demo(ByVal wc_prefixo As String) As Boolean
            Dim results() As Object = Me.Invoke("instalacao_demo", New Object() {wc_prefixo})
            ' If the element were Nothing, CType would give False instead of throwing, so a
            ' missing value and a False reply would look the same.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub instalacao_demoAsync(ByVal wc_prefixo As String)
            Me.instalacao_demoAsync(wc_prefixo, Nothing)
        End Sub
        
        Public Overloads Sub instalacao_demoAsync(ByVal wc_prefixo As String, ByVal userState As Object)
            If (Me.instalacao_demoOperationCompleted Is Nothing) Then
                Me.instalacao_demoOperationCompleted = AddressOf Me.Oninstalacao_demoOperationCompleted
            End If
            ' A one-element array wraps wc_prefixo, matching the single parameter of
            ' instalacao_demo.
            Me.InvokeAsync("instalacao_demo", New Object() {wc_prefixo}, Me.instalacao_demoOperationCompleted, userState)
        End Sub
        
        Private Sub Oninstalacao_demoOperationCompleted(ByVal arg As Object)
            If (Not (Me.instalacao_demoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent instalacao_demoCompleted(Me, New instalacao_demoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsFIPE is sent under its own element name, so renaming the parameter changes the request
        ''' even though the type stays DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/buscar_veiculo_codigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buscar_veiculo_codigo(ByVal dsFIPE As System.Data.DataSet) As Double
            Dim results() As Object = Me.Invoke("buscar_veiculo_codigo", New Object() {dsFIPE})
            ' If the element were Nothing, CType would give 0, which a caller could not tell apart
            ' from a genuine 0.
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub buscar_veiculo_codigoAsync(ByVal dsFIPE As System.Data.DataSet)
            Me.buscar_veiculo_codigoAsync(dsFIPE, Nothing)
        End Sub
        
        Public Overloads Sub buscar_veiculo_codigoAsync(ByVal dsFIPE As System.Data.DataSet, ByVal userState As Object)
            If (Me.buscar_veiculo_codigoOperationCompleted Is Nothing) Then
                Me.buscar_veiculo_codigoOperationCompleted = AddressOf Me.Onbuscar_veiculo_codigoOperationCompleted
            End If
            Me.InvokeAsync("buscar_veiculo_codigo", New Object() {dsFIPE}, Me.buscar_veiculo_codigoOperationCompleted, userState)
        End Sub
        
        Private Sub Onbuscar_veiculo_codigoOperationCompleted(ByVal arg As Object)
            If (Not (Me.buscar_veiculo_codigoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent buscar_veiculo_codigoCompleted(Me, New buscar_veiculo_codigoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/buscar_veiculo_codigofipe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buscar_veiculo_codigofipe(ByVal dsFIPE As System.Data.DataSet) As Double
            Dim results() As Object = Me.Invoke("buscar_veiculo_codigofipe", New Object() {dsFIPE})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub buscar_veiculo_codigofipeAsync(ByVal dsFIPE As System.Data.DataSet)
            Me.buscar_veiculo_codigofipeAsync(dsFIPE, Nothing)
        End Sub
        
        Public Overloads Sub buscar_veiculo_codigofipeAsync(ByVal dsFIPE As System.Data.DataSet, ByVal userState As Object)
            If (Me.buscar_veiculo_codigofipeOperationCompleted Is Nothing) Then
                Me.buscar_veiculo_codigofipeOperationCompleted = AddressOf Me.Onbuscar_veiculo_codigofipeOperationCompleted
            End If
            ' Uses the fipe-specific callback field, so the outcome goes to
            ' buscar_veiculo_codigofipeCompleted and never to buscar_veiculo_codigoCompleted.
            Me.InvokeAsync("buscar_veiculo_codigofipe", New Object() {dsFIPE}, Me.buscar_veiculo_codigofipeOperationCompleted, userState)
        End Sub
        
        Private Sub Onbuscar_veiculo_codigofipeOperationCompleted(ByVal arg As Object)
            If (Not (Me.buscar_veiculo_codigofipeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent buscar_veiculo_codigofipeCompleted(Me, New buscar_veiculo_codigofipeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both argument and result are DataSets; the result carries the schema the server wrote,
        ''' which need not match dsFIPE's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/grafico_fipe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function grafico_fipe(ByVal dsFIPE As System.Data.DataSet) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("grafico_fipe", New Object() {dsFIPE})
            ' The returned DataSet is built from the response XML and is a separate object from
            ' the one sent in the request.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub grafico_fipeAsync(ByVal dsFIPE As System.Data.DataSet)
            Me.grafico_fipeAsync(dsFIPE, Nothing)
        End Sub
        
        Public Overloads Sub grafico_fipeAsync(ByVal dsFIPE As System.Data.DataSet, ByVal userState As Object)
            If (Me.grafico_fipeOperationCompleted Is Nothing) Then
                Me.grafico_fipeOperationCompleted = AddressOf Me.Ongrafico_fipeOperationCompleted
            End If
            ' The userState given here comes back in grafico_fipeCompleted, next to the DataSet
            ' result.
            Me.InvokeAsync("grafico_fipe", New Object() {dsFIPE}, Me.grafico_fipeOperationCompleted, userState)
        End Sub
        
        Private Sub Ongrafico_fipeOperationCompleted(ByVal arg As Object)
            If (Not (Me.grafico_fipeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent grafico_fipeCompleted(Me, New grafico_fipeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters, so the request element holds nothing but its name and namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HoraServidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HoraServidor() As Date
            Dim results() As Object = Me.Invoke("HoraServidor", New Object(-1) {})
            ' If the element were Nothing, CType would give the default Date value rather than
            ' throw.
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub HoraServidorAsync()
            Me.HoraServidorAsync(Nothing)
        End Sub
        
        Public Overloads Sub HoraServidorAsync(ByVal userState As Object)
            If (Me.HoraServidorOperationCompleted Is Nothing) Then
                Me.HoraServidorOperationCompleted = AddressOf Me.OnHoraServidorOperationCompleted
            End If
            ' New Object(-1) {} is a zero-length array, the background counterpart of the empty
            ' argument list in HoraServidor.
            Me.InvokeAsync("HoraServidor", New Object(-1) {}, Me.HoraServidorOperationCompleted, userState)
        End Sub
        
        Private Sub OnHoraServidorOperationCompleted(ByVal arg As Object)
            If (Not (Me.HoraServidorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HoraServidorCompleted(Me, New HoraServidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same DataSet argument as registrar_serial but a DataSet reply instead of a String, so
        ''' callers cannot swap one for the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/registrar_serial_licenca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function registrar_serial_licenca(ByVal dsSerial As System.Data.DataSet) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("registrar_serial_licenca", New Object() {dsSerial})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub registrar_serial_licencaAsync(ByVal dsSerial As System.Data.DataSet)
            Me.registrar_serial_licencaAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub registrar_serial_licencaAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.registrar_serial_licencaOperationCompleted Is Nothing) Then
                Me.registrar_serial_licencaOperationCompleted = AddressOf Me.Onregistrar_serial_licencaOperationCompleted
            End If
            ' Completion goes through Onregistrar_serial_licencaOperationCompleted and raises only
            ' registrar_serial_licencaCompleted.
            Me.InvokeAsync("registrar_serial_licenca", New Object() {dsSerial}, Me.registrar_serial_licencaOperationCompleted, userState)
        End Sub
        
        Private Sub Onregistrar_serial_licencaOperationCompleted(ByVal arg As Object)
            If (Not (Me.registrar_serial_licencaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent registrar_serial_licencaCompleted(Me, New registrar_serial_licencaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of validacao_rensara with a DataSet reply; the two have different SOAP
        ''' actions, so changing only the return type would not turn one into the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/validacao_rensara_licenca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function validacao_rensara_licenca(ByVal dsSerial As System.Data.DataSet) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("validacao_rensara_licenca", New Object() {dsSerial})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub validacao_rensara_licencaAsync(ByVal dsSerial As System.Data.DataSet)
            Me.validacao_rensara_licencaAsync(dsSerial, Nothing)
        End Sub
        
        Public Overloads Sub validacao_rensara_licencaAsync(ByVal dsSerial As System.Data.DataSet, ByVal userState As Object)
            If (Me.validacao_rensara_licencaOperationCompleted Is Nothing) Then
                Me.validacao_rensara_licencaOperationCompleted = AddressOf Me.Onvalidacao_rensara_licencaOperationCompleted
            End If
            ' Builds the same one-element argument array as the blocking
            ' validacao_rensara_licenca.
            Me.InvokeAsync("validacao_rensara_licenca", New Object() {dsSerial}, Me.validacao_rensara_licencaOperationCompleted, userState)
        End Sub
        
        Private Sub Onvalidacao_rensara_licencaOperationCompleted(ByVal arg As Object)
            If (Not (Me.validacao_rensara_licencaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the Results, so a failed call still reaches
                ' handlers here instead of throwing.
                RaiseEvent validacao_rensara_licencaCompleted(Me, New validacao_rensara_licencaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base method and only forwards to it. A cancelled call still completes, with
        ''' Cancelled set in its event arguments.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Because of Shadows, a base-typed reference calls the base method directly, which
            ' gives the same result since this one only forwards.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Counts a URL as local only when its host is localhost, in any letter case, and its port
        ''' is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing is turned away before parsing, so the Uri constructor never receives it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException. That
            ' exception then escapes from the constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Trace: localhost:8080 gives 8080 >= 1024 and a host match, so True; localhost with
            ' no port uses the http default of 80 and fails the port test; LOCALHOST:5000 matches
            ' because the compare ignores case.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, including a loopback IP address, ends here as non-local.
            Return false
        End Function
    End Class
    
End Namespace
