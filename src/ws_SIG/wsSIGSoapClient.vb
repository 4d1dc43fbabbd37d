' Wraps a SOAP service contract in a WCF client that offers three ways to call each of its six
' operations. The first is Begin/End method pairs that forward straight to the channel. The second
' is xxxAsync methods that raise a matching xxxCompleted event. An xxxAsync call hands three
' lazily cached delegates to ClientBase.InvokeAsync: the OnBegin delegate unpacks the argument
' array and calls the Begin method through the contract interface, the OnEnd delegate wraps the
' End result in a one-element array, and the OnCompleted callback turns the base class's
' completion arguments into the operation's own event. The Begin/End methods reach the nested
' channel class returned by CreateChannel, which sends each call by its operation name string,
' while open and close follow the same event pattern through ICommunicationObject.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel

Namespace ws_SIG
    
    ''' <summary>
    ''' Inherits ClientBase for channel creation, opening and the InvokeAsync machinery, and also
    ''' implements the contract itself so that the OnBegin/OnEnd helpers can call the contract
    ''' methods on Me. DebuggerStepThrough makes the debugger step over these members instead of
    ''' into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class wsSIGSoapClient
        Inherits System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap)
        Implements PV6.ws_SIG.wsSIGSoap
        
        ''' <summary>
        ''' Begin delegate for Login, one of a trio with the two fields below. Each trio stays
        ''' Nothing until the first matching xxxAsync call assigns it, and is then reused by every
        ''' later call on this instance.
        ''' </summary>
        Private onBeginLoginDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End delegate for Login; InvokeAsync calls it once the begin step's IAsyncResult
        ''' completes.
        ''' </summary>
        Private onEndLoginDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SendOrPostCallback is the type InvokeAsync needs because it posts the completion through
        ''' the synchronization context captured when the call started, so event handlers run on
        ''' that context, for example a UI thread.
        ''' </summary>
        Private onLoginCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Login2 trio, filled and reused in the same way as the Login fields.
        ''' </summary>
        Private onBeginLogin2Delegate As BeginOperationDelegate
        
        Private onEndLogin2Delegate As EndOperationDelegate
        
        Private onLogin2CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TablasGet trio, assigned on the first TablasGetAsync call.
        ''' </summary>
        Private onBeginTablasGetDelegate As BeginOperationDelegate
        
        Private onEndTablasGetDelegate As EndOperationDelegate
        
        Private onTablasGetCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ProsTablasGet trio, assigned on the first ProsTablasGetAsync call.
        ''' </summary>
        Private onBeginProsTablasGetDelegate As BeginOperationDelegate
        
        Private onEndProsTablasGetDelegate As EndOperationDelegate
        
        Private onProsTablasGetCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ImageUpload trio, assigned on the first ImageUploadAsync call.
        ''' </summary>
        Private onBeginImageUploadDelegate As BeginOperationDelegate
        
        Private onEndImageUploadDelegate As EndOperationDelegate
        
        Private onImageUploadCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ProspectoAdd trio, assigned on the first ProspectoAddAsync call.
        ''' </summary>
        Private onBeginProspectoAddDelegate As BeginOperationDelegate
        
        Private onEndProspectoAddDelegate As EndOperationDelegate
        
        Private onProspectoAddCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Open and close keep the same kind of trio, though their begin delegates never read an
        ''' argument array.
        ''' </summary>
        Private onBeginOpenDelegate As BeginOperationDelegate
        
        Private onEndOpenDelegate As EndOperationDelegate
        
        Private onOpenCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCloseDelegate As BeginOperationDelegate
        
        Private onEndCloseDelegate As EndOperationDelegate
        
        Private onCloseCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Takes the endpoint for the contract from the application configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address in the named configuration, while the binding
        ''' and behaviours still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no configuration lookup: the caller supplies both binding and
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Exposes the HTTP cookie store of the channel. It is reachable only when the binding adds
        ''' an HttpCookieContainerBindingElement to the channel stack.
        ''' </summary>
        Public Property CookieContainer() As System.Net.CookieContainer
            Get
                ' GetProperty returns Nothing when the channel stack has no cookie manager, which
                ' is the case this branch tests.
                Dim cookieManager As System.ServiceModel.Channels.IHttpCookieContainerManager = Me.InnerChannel.GetProperty(Of System.ServiceModel.Channels.IHttpCookieContainerManager)()
                If (Not (cookieManager) Is Nothing) Then
                    Return cookieManager.CookieContainer
                Else
                    ' The getter is lenient: a binding without cookie support yields Nothing
                    ' rather than an error.
                    Return Nothing
                End If
            End Get
            Set
                Dim cookieManager As System.ServiceModel.Channels.IHttpCookieContainerManager = Me.InnerChannel.GetProperty(Of System.ServiceModel.Channels.IHttpCookieContainerManager)()
                If (Not (cookieManager) Is Nothing) Then
                    cookieManager.CookieContainer = value
                Else
                    ' Unlike the getter, the setter throws here, so a caller assigning a container
                    ' learns at once that the binding will not carry its cookies.
                    Throw New System.InvalidOperationException("Unable to set the CookieContainer. Please make sure the binding contains an HttpCookieContainerBin"& _ 
                            "dingElement.")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each of these events fires once per completed xxxAsync call, whether it succeeded,
        ''' failed or was cancelled. Handlers should check Error and Cancelled on the arguments
        ''' before using results.
        ''' </summary>
        Public Event LoginCompleted As System.EventHandler(Of LoginCompletedEventArgs)
        
        Public Event Login2Completed As System.EventHandler(Of Login2CompletedEventArgs)
        
        Public Event TablasGetCompleted As System.EventHandler(Of TablasGetCompletedEventArgs)
        
        Public Event ProsTablasGetCompleted As System.EventHandler(Of ProsTablasGetCompletedEventArgs)
        
        Public Event ImageUploadCompleted As System.EventHandler(Of ImageUploadCompletedEventArgs)
        
        Public Event ProspectoAddCompleted As System.EventHandler(Of ProspectoAddCompletedEventArgs)
        
        ''' <summary>
        ''' Open and close report only error, cancellation and user state, because those operations
        ''' return no value.
        ''' </summary>
        Public Event OpenCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event CloseCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Forwards to the channel. The caller must later pass the returned IAsyncResult to
        ''' EndLogin, which is where any fault from the call surfaces.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginLogin(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginLogin
            ' MyBase.Channel is obtained through the CreateChannel override near the end of this
            ' class.
            Return MyBase.Channel.BeginLogin(Cadena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndLogin(ByVal result As System.IAsyncResult) As PV6.ws_SIG.UsuarioWs Implements PV6.ws_SIG.wsSIGSoap.EndLogin
            ' Completes the call started by BeginLogin and returns its UsuarioWs reply, or throws
            ' the fault or communication error the channel reports.
            Return MyBase.Channel.EndLogin(result)
        End Function
        
        ''' <summary>
        ''' Matches BeginOperationDelegate. InvokeAsync passes the argument array built in
        ''' LoginAsync, whose only element is the Cadena string.
        ''' </summary>
        Private Function OnBeginLogin(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Cadena As String = CType(inValues(0),String)
            ' Calling through the interface cast reaches this class's own BeginLogin
            ' implementation, which then forwards to the channel.
            Return CType(Me,wsSIGSoap).BeginLogin(Cadena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects results as an object array, so the UsuarioWs reply becomes element
        ''' 0, and the completed event later receives this array as e.Results.
        ''' </summary>
        Private Function OnEndLogin(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PV6.ws_SIG.UsuarioWs = CType(Me,wsSIGSoap).EndLogin(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after InvokeAsync has finished the call and posted back. state is the
        ''' InvokeAsyncCompletedEventArgs it built, holding results, error, cancellation flag and
        ''' user state.
        ''' </summary>
        Private Sub OnLoginCompleted(ByVal state As Object)
            ' LoginCompletedEvent is the backing delegate VB creates for the LoginCompleted event.
            ' Testing it skips the cast and the argument allocation when no handler is attached.
            If (Not (Me.LoginCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                ' If EndLogin threw inside OnEndLogin, InvokeAsync has already caught the
                ' exception, and it arrives here as e.Error instead of being thrown on this
                ' thread.
                RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers cannot use UserState to tell overlapping Login
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal Cadena As String)
            Me.LoginAsync(Cadena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the delegate fields on first use, then starts the call. It returns at once, and
        ''' the reply comes only through LoginCompleted.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal Cadena As String, ByVal userState As Object)
            ' Lazy creation avoids allocating three delegates on every call. The delegates hold no
            ' per-call data, because that travels in the argument array and in userState.
            If (Me.onBeginLoginDelegate Is Nothing) Then
                Me.onBeginLoginDelegate = AddressOf Me.OnBeginLogin
            End If
            If (Me.onEndLoginDelegate Is Nothing) Then
                Me.onEndLoginDelegate = AddressOf Me.OnEndLogin
            End If
            If (Me.onLoginCompletedDelegate Is Nothing) Then
                Me.onLoginCompletedDelegate = AddressOf Me.OnLoginCompleted
            End If
            ' The argument array must match what OnBeginLogin reads, with Cadena at index 0.
            ' userState is handed back unchanged as e.UserState.
            MyBase.InvokeAsync(Me.onBeginLoginDelegate, New Object() {Cadena}, Me.onEndLoginDelegate, Me.onLoginCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as BeginLogin, sent under the operation name Login2.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginLogin2(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginLogin2
            Return MyBase.Channel.BeginLogin2(Cadena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndLogin2(ByVal result As System.IAsyncResult) As PV6.ws_SIG.UsuarioWs Implements PV6.ws_SIG.wsSIGSoap.EndLogin2
            ' Like EndLogin, returns a UsuarioWs or throws the call's fault.
            Return MyBase.Channel.EndLogin2(result)
        End Function
        
        ''' <summary>
        ''' Reads Cadena from index 0, the only element Login2Async puts in the array.
        ''' </summary>
        Private Function OnBeginLogin2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Cadena As String = CType(inValues(0),String)
            Return CType(Me,wsSIGSoap).BeginLogin2(Cadena, callback, asyncState)
        End Function
        
        Private Function OnEndLogin2(ByVal result As System.IAsyncResult) As Object()
            ' The UsuarioWs reply becomes element 0 of the results array for Login2Completed.
            Dim retVal As PV6.ws_SIG.UsuarioWs = CType(Me,wsSIGSoap).EndLogin2(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnLogin2Completed(ByVal state As Object)
            ' Skips all work when Login2Completed has no handler.
            If (Not (Me.Login2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent Login2Completed(Me, New Login2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state; completions then carry Nothing as UserState.
        ''' </summary>
        Public Overloads Sub Login2Async(ByVal Cadena As String)
            Me.Login2Async(Cadena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate fields and its own event, so Login and Login2 completions are
        ''' never raised on each other's event.
        ''' </summary>
        Public Overloads Sub Login2Async(ByVal Cadena As String, ByVal userState As Object)
            If (Me.onBeginLogin2Delegate Is Nothing) Then
                Me.onBeginLogin2Delegate = AddressOf Me.OnBeginLogin2
            End If
            If (Me.onEndLogin2Delegate Is Nothing) Then
                Me.onEndLogin2Delegate = AddressOf Me.OnEndLogin2
            End If
            If (Me.onLogin2CompletedDelegate Is Nothing) Then
                Me.onLogin2CompletedDelegate = AddressOf Me.OnLogin2Completed
            End If
            MyBase.InvokeAsync(Me.onBeginLogin2Delegate, New Object() {Cadena}, Me.onEndLogin2Delegate, Me.onLogin2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as Login, but the reply type is ArrayOfXElement.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginTablasGet(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginTablasGet
            Return MyBase.Channel.BeginTablasGet(Cadena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndTablasGet(ByVal result As System.IAsyncResult) As PV6.ws_SIG.ArrayOfXElement Implements PV6.ws_SIG.wsSIGSoap.EndTablasGet
            ' The value returned is whatever the channel's EndInvoke produced for the TablasGet
            ' operation, cast to ArrayOfXElement.
            Return MyBase.Channel.EndTablasGet(result)
        End Function
        
        Private Function OnBeginTablasGet(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Cadena As String = CType(inValues(0),String)
            ' Goes through the interface so that the call takes the same path as a direct
            ' BeginTablasGet call.
            Return CType(Me,wsSIGSoap).BeginTablasGet(Cadena, callback, asyncState)
        End Function
        
        Private Function OnEndTablasGet(ByVal result As System.IAsyncResult) As Object()
            ' The ArrayOfXElement reply is placed as element 0 of the results array for
            ' TablasGetCompleted.
            Dim retVal As PV6.ws_SIG.ArrayOfXElement = CType(Me,wsSIGSoap).EndTablasGet(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnTablasGetCompleted(ByVal state As Object)
            ' Skips the cast and allocation when TablasGetCompleted has no handler.
            If (Not (Me.TablasGetCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent TablasGetCompleted(Me, New TablasGetCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub TablasGetAsync(ByVal Cadena As String)
            Me.TablasGetAsync(Cadena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; its single array element is Cadena, which
        ''' OnBeginTablasGet reads back.
        ''' </summary>
        Public Overloads Sub TablasGetAsync(ByVal Cadena As String, ByVal userState As Object)
            If (Me.onBeginTablasGetDelegate Is Nothing) Then
                Me.onBeginTablasGetDelegate = AddressOf Me.OnBeginTablasGet
            End If
            If (Me.onEndTablasGetDelegate Is Nothing) Then
                Me.onEndTablasGetDelegate = AddressOf Me.OnEndTablasGet
            End If
            If (Me.onTablasGetCompletedDelegate Is Nothing) Then
                Me.onTablasGetCompletedDelegate = AddressOf Me.OnTablasGetCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginTablasGetDelegate, New Object() {Cadena}, Me.onEndTablasGetDelegate, Me.onTablasGetCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern again, sent as ProsTablasGet, with an ArrayOfXElement reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginProsTablasGet(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginProsTablasGet
            Return MyBase.Channel.BeginProsTablasGet(Cadena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndProsTablasGet(ByVal result As System.IAsyncResult) As PV6.ws_SIG.ArrayOfXElement Implements PV6.ws_SIG.wsSIGSoap.EndProsTablasGet
            ' Returns the ProsTablasGet reply or throws what the channel reports.
            Return MyBase.Channel.EndProsTablasGet(result)
        End Function
        
        Private Function OnBeginProsTablasGet(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Cadena As String = CType(inValues(0),String)
            Return CType(Me,wsSIGSoap).BeginProsTablasGet(Cadena, callback, asyncState)
        End Function
        
        Private Function OnEndProsTablasGet(ByVal result As System.IAsyncResult) As Object()
            ' The reply becomes element 0 of the results handed to ProsTablasGetCompleted.
            Dim retVal As PV6.ws_SIG.ArrayOfXElement = CType(Me,wsSIGSoap).EndProsTablasGet(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnProsTablasGetCompleted(ByVal state As Object)
            ' Skips all work when ProsTablasGetCompleted has no handler.
            If (Not (Me.ProsTablasGetCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProsTablasGetCompleted(Me, New ProsTablasGetCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ProsTablasGetAsync(ByVal Cadena As String)
            Me.ProsTablasGetAsync(Cadena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills this operation's own trio on first use, then starts the call with Cadena at index
        ''' 0.
        ''' </summary>
        Public Overloads Sub ProsTablasGetAsync(ByVal Cadena As String, ByVal userState As Object)
            If (Me.onBeginProsTablasGetDelegate Is Nothing) Then
                Me.onBeginProsTablasGetDelegate = AddressOf Me.OnBeginProsTablasGet
            End If
            If (Me.onEndProsTablasGetDelegate Is Nothing) Then
                Me.onEndProsTablasGetDelegate = AddressOf Me.OnEndProsTablasGet
            End If
            If (Me.onProsTablasGetCompletedDelegate Is Nothing) Then
                Me.onProsTablasGetCompletedDelegate = AddressOf Me.OnProsTablasGetCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginProsTablasGetDelegate, New Object() {Cadena}, Me.onEndProsTablasGetDelegate, Me.onProsTablasGetCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape, sent as ImageUpload; its reply is an Integer rather than an object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginImageUpload(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginImageUpload
            Return MyBase.Channel.BeginImageUpload(Cadena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndImageUpload(ByVal result As System.IAsyncResult) As Integer Implements PV6.ws_SIG.wsSIGSoap.EndImageUpload
            ' Returns the Integer reply produced by the channel for ImageUpload.
            Return MyBase.Channel.EndImageUpload(result)
        End Function
        
        Private Function OnBeginImageUpload(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Cadena As String = CType(inValues(0),String)
            Return CType(Me,wsSIGSoap).BeginImageUpload(Cadena, callback, asyncState)
        End Function
        
        Private Function OnEndImageUpload(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed into the object array. A failed call never reaches this point,
            ' because EndImageUpload throws first and InvokeAsync records the exception as the
            ' error.
            Dim retVal As Integer = CType(Me,wsSIGSoap).EndImageUpload(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnImageUploadCompleted(ByVal state As Object)
            ' Skips all work when ImageUploadCompleted has no handler.
            If (Not (Me.ImageUploadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImageUploadCompleted(Me, New ImageUploadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ImageUploadAsync(ByVal Cadena As String)
            Me.ImageUploadAsync(Cadena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the upload call and returns at once; the Integer reply arrives through
        ''' ImageUploadCompleted.
        ''' </summary>
        Public Overloads Sub ImageUploadAsync(ByVal Cadena As String, ByVal userState As Object)
            If (Me.onBeginImageUploadDelegate Is Nothing) Then
                Me.onBeginImageUploadDelegate = AddressOf Me.OnBeginImageUpload
            End If
            If (Me.onEndImageUploadDelegate Is Nothing) Then
                Me.onEndImageUploadDelegate = AddressOf Me.OnEndImageUpload
            End If
            If (Me.onImageUploadCompletedDelegate Is Nothing) Then
                Me.onImageUploadCompletedDelegate = AddressOf Me.OnImageUploadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginImageUploadDelegate, New Object() {Cadena}, Me.onEndImageUploadDelegate, Me.onImageUploadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape, sent as ProspectoAdd, with an Integer reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginProspectoAdd(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginProspectoAdd
            Return MyBase.Channel.BeginProspectoAdd(Cadena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndProspectoAdd(ByVal result As System.IAsyncResult) As Integer Implements PV6.ws_SIG.wsSIGSoap.EndProspectoAdd
            ' Returns the Integer reply produced by the channel for ProspectoAdd.
            Return MyBase.Channel.EndProspectoAdd(result)
        End Function
        
        Private Function OnBeginProspectoAdd(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Cadena As String = CType(inValues(0),String)
            Return CType(Me,wsSIGSoap).BeginProspectoAdd(Cadena, callback, asyncState)
        End Function
        
        Private Function OnEndProspectoAdd(ByVal result As System.IAsyncResult) As Object()
            ' Boxes the Integer reply as element 0 for ProspectoAddCompleted.
            Dim retVal As Integer = CType(Me,wsSIGSoap).EndProspectoAdd(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnProspectoAddCompleted(ByVal state As Object)
            ' Skips all work when ProspectoAddCompleted has no handler.
            If (Not (Me.ProspectoAddCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProspectoAddCompleted(Me, New ProspectoAddCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ProspectoAddAsync(ByVal Cadena As String)
            Me.ProspectoAddAsync(Cadena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills this operation's trio on first use, then starts the call with Cadena at index 0.
        ''' </summary>
        Public Overloads Sub ProspectoAddAsync(ByVal Cadena As String, ByVal userState As Object)
            If (Me.onBeginProspectoAddDelegate Is Nothing) Then
                Me.onBeginProspectoAddDelegate = AddressOf Me.OnBeginProspectoAdd
            End If
            If (Me.onEndProspectoAddDelegate Is Nothing) Then
                Me.onEndProspectoAddDelegate = AddressOf Me.OnEndProspectoAdd
            End If
            If (Me.onProspectoAddCompletedDelegate Is Nothing) Then
                Me.onProspectoAddCompletedDelegate = AddressOf Me.OnProspectoAddCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginProspectoAddDelegate, New Object() {Cadena}, Me.onEndProspectoAddDelegate, Me.onProspectoAddCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Ignores inValues, because OpenAsync passes Nothing for the arguments. The cast to
        ''' ICommunicationObject reaches ClientBase's own open logic instead of a contract
        ''' operation.
        ''' </summary>
        Private Function OnBeginOpen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return CType(Me,System.ServiceModel.ICommunicationObject).BeginOpen(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndOpen throws if opening failed, and InvokeAsync then reports that exception as
        ''' e.Error.
        ''' </summary>
        Private Function OnEndOpen(ByVal result As System.IAsyncResult) As Object()
            CType(Me,System.ServiceModel.ICommunicationObject).EndOpen(result)
            ' Open has no result, so the results array is Nothing, and OnOpenCompleted builds
            ' plain AsyncCompletedEventArgs without reading e.Results.
            Return Nothing
        End Function
        
        Private Sub OnOpenCompleted(ByVal state As Object)
            ' Skips all work when OpenCompleted has no handler.
            If (Not (Me.OpenCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent OpenCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub OpenAsync()
            Me.OpenAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Opens the client without blocking the caller; completion is reported through
        ''' OpenCompleted.
        ''' </summary>
        Public Overloads Sub OpenAsync(ByVal userState As Object)
            If (Me.onBeginOpenDelegate Is Nothing) Then
                Me.onBeginOpenDelegate = AddressOf Me.OnBeginOpen
            End If
            If (Me.onEndOpenDelegate Is Nothing) Then
                Me.onEndOpenDelegate = AddressOf Me.OnEndOpen
            End If
            If (Me.onOpenCompletedDelegate Is Nothing) Then
                Me.onOpenCompletedDelegate = AddressOf Me.OnOpenCompleted
            End If
            ' Nothing as the argument array is acceptable only because OnBeginOpen never reads it.
            MyBase.InvokeAsync(Me.onBeginOpenDelegate, Nothing, Me.onEndOpenDelegate, Me.onOpenCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors OnBeginOpen for closing: no arguments are read, and the call goes to ClientBase
        ''' through ICommunicationObject.
        ''' </summary>
        Private Function OnBeginClose(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return CType(Me,System.ServiceModel.ICommunicationObject).BeginClose(callback, asyncState)
        End Function
        
        Private Function OnEndClose(ByVal result As System.IAsyncResult) As Object()
            ' EndClose throws if closing failed, and that exception becomes e.Error for
            ' CloseCompleted.
            CType(Me,System.ServiceModel.ICommunicationObject).EndClose(result)
            ' Close returns nothing, so there is no results array to pass on.
            Return Nothing
        End Function
        
        Private Sub OnCloseCompleted(ByVal state As Object)
            ' Skips all work when CloseCompleted has no handler.
            If (Not (Me.CloseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent CloseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CloseAsync()
            Me.CloseAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Closes the client without blocking the caller; completion is reported through
        ''' CloseCompleted.
        ''' </summary>
        Public Overloads Sub CloseAsync(ByVal userState As Object)
            If (Me.onBeginCloseDelegate Is Nothing) Then
                Me.onBeginCloseDelegate = AddressOf Me.OnBeginClose
            End If
            If (Me.onEndCloseDelegate Is Nothing) Then
                Me.onEndCloseDelegate = AddressOf Me.OnEndClose
            End If
            If (Me.onCloseCompletedDelegate Is Nothing) Then
                Me.onCloseCompletedDelegate = AddressOf Me.OnCloseCompleted
            End If
            ' Passes Nothing for the arguments, which OnBeginClose never reads.
            MyBase.InvokeAsync(Me.onBeginCloseDelegate, Nothing, Me.onEndCloseDelegate, Me.onCloseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' ClientBase calls this override to supply the Channel used by every Begin/End method
        ''' above, so each contract call runs through the nested class below.
        ''' </summary>
        Protected Overrides Function CreateChannel() As PV6.ws_SIG.wsSIGSoap
            Return New wsSIGSoapClientChannel(Me)
        End Function
        
        ''' <summary>
        ''' Implements the contract by naming each operation as a string. These names must match the
        ''' contract's operation names, or the call fails when BeginInvoke looks the operation up.
        ''' </summary>
        Private Class wsSIGSoapClientChannel
            Inherits System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap).ChannelBase(Of PV6.ws_SIG.wsSIGSoap)
            Implements PV6.ws_SIG.wsSIGSoap
            
            ''' <summary>
            ''' Binds the channel to the owning client, whose endpoint and state it uses.
            ''' </summary>
            Public Sub New(ByVal client As System.ServiceModel.ClientBase(Of PV6.ws_SIG.wsSIGSoap))
                MyBase.New(client)
            End Sub
            
            Public Function BeginLogin(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginLogin
                ' _args(0) declares a one-element array that holds the single input parameter in
                ' contract order.
                Dim _args(0) As Object
                _args(0) = Cadena
                ' BeginInvoke sends the call for the named operation and returns at once. The
                ' callback and asyncState are handed back when the call completes.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("Login", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndLogin(ByVal result As System.IAsyncResult) As PV6.ws_SIG.UsuarioWs Implements PV6.ws_SIG.wsSIGSoap.EndLogin
                ' _args(-1) declares an empty array, because the operation has no out or ByRef
                ' parameters for EndInvoke to fill.
                Dim _args(-1) As Object
                ' EndInvoke waits for the reply if it has not yet arrived, and throws any fault or
                ' communication error. The Object it returns is cast to the contract's return
                ' type.
                Dim _result As PV6.ws_SIG.UsuarioWs = CType(MyBase.EndInvoke("Login", _args, result),PV6.ws_SIG.UsuarioWs)
                Return _result
            End Function
            
            Public Function BeginLogin2(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginLogin2
                ' Same packing as BeginLogin, with the operation name Login2.
                Dim _args(0) As Object
                _args(0) = Cadena
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("Login2", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndLogin2(ByVal result As System.IAsyncResult) As PV6.ws_SIG.UsuarioWs Implements PV6.ws_SIG.wsSIGSoap.EndLogin2
                ' Empty array, because Login2 also has no out or ByRef parameters.
                Dim _args(-1) As Object
                Dim _result As PV6.ws_SIG.UsuarioWs = CType(MyBase.EndInvoke("Login2", _args, result),PV6.ws_SIG.UsuarioWs)
                Return _result
            End Function
            
            Public Function BeginTablasGet(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginTablasGet
                ' One-element array holding Cadena for TablasGet.
                Dim _args(0) As Object
                _args(0) = Cadena
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("TablasGet", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndTablasGet(ByVal result As System.IAsyncResult) As PV6.ws_SIG.ArrayOfXElement Implements PV6.ws_SIG.wsSIGSoap.EndTablasGet
                Dim _args(-1) As Object
                ' The reply object is cast to ArrayOfXElement; the empty _args array again means
                ' no out parameters.
                Dim _result As PV6.ws_SIG.ArrayOfXElement = CType(MyBase.EndInvoke("TablasGet", _args, result),PV6.ws_SIG.ArrayOfXElement)
                Return _result
            End Function
            
            Public Function BeginProsTablasGet(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginProsTablasGet
                ' One-element array holding Cadena for ProsTablasGet.
                Dim _args(0) As Object
                _args(0) = Cadena
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("ProsTablasGet", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndProsTablasGet(ByVal result As System.IAsyncResult) As PV6.ws_SIG.ArrayOfXElement Implements PV6.ws_SIG.wsSIGSoap.EndProsTablasGet
                Dim _args(-1) As Object
                ' Casts the ProsTablasGet reply to ArrayOfXElement.
                Dim _result As PV6.ws_SIG.ArrayOfXElement = CType(MyBase.EndInvoke("ProsTablasGet", _args, result),PV6.ws_SIG.ArrayOfXElement)
                Return _result
            End Function
            
            Public Function BeginImageUpload(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginImageUpload
                ' One-element array holding Cadena for ImageUpload.
                Dim _args(0) As Object
                _args(0) = Cadena
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("ImageUpload", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndImageUpload(ByVal result As System.IAsyncResult) As Integer Implements PV6.ws_SIG.wsSIGSoap.EndImageUpload
                Dim _args(-1) As Object
                ' CType from Object to Integer unboxes the reply value; under VB conversion rules
                ' a Nothing reply converts to 0.
                Dim _result As Integer = CType(MyBase.EndInvoke("ImageUpload", _args, result),Integer)
                Return _result
            End Function
            
            Public Function BeginProspectoAdd(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.ws_SIG.wsSIGSoap.BeginProspectoAdd
                ' One-element array holding Cadena for ProspectoAdd.
                Dim _args(0) As Object
                _args(0) = Cadena
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("ProspectoAdd", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndProspectoAdd(ByVal result As System.IAsyncResult) As Integer Implements PV6.ws_SIG.wsSIGSoap.EndProspectoAdd
                Dim _args(-1) As Object
                ' As with ImageUpload, the reply is unboxed to Integer, and Nothing converts to 0.
                Dim _result As Integer = CType(MyBase.EndInvoke("ProspectoAdd", _args, result),Integer)
                Return _result
            End Function
        End Class
    End Class
End Namespace
