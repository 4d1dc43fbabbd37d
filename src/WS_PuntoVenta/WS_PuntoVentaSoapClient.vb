Option Strict On
Option Explicit On


Namespace WS_PuntoVenta
    
    ''' <summary>
    ''' Client for the point-of-sale contract. Each operation is offered three ways. The first is a
    ''' Begin/End pair that implements the contract and takes the request wrapper. The second is a
    ''' private Begin/End pair that builds or unwraps the message Body. The third is an XxxAsync
    ''' method whose result is reported through the XxxCompleted event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WS_PuntoVentaSoapClient
        Inherits System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap)
        Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap
        
        ''' <summary>
        ''' Each operation keeps its own Begin, End and Completed delegates. They stay Nothing until
        ''' the matching Async method is first called.
        ''' </summary>
        Private onBeginHelloWorldDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The End delegate turns the finished IAsyncResult into an Object array. InvokeAsync hands
        ''' that array to the completion callback as Results. For HelloWorld the array carries the
        ''' single String that EndHelloWorld unwraps.
        ''' </summary>
        Private onEndHelloWorldDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A SendOrPostCallback is the shape InvokeAsync needs to post the completion back through
        ''' the captured synchronization context. This field points at OnHelloWorldCompleted once
        ''' HelloWorldAsync has run at least once.
        ''' </summary>
        Private onHelloWorldCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginGetProductosServicios, which expects a six-element argument array. The
        ''' delegate is reused across calls, while the array is built fresh for each
        ''' GetProductosServiciosAsync call, so no argument values are stored here.
        ''' </summary>
        Private onBeginGetProductosServiciosDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Holds OnEndGetProductosServicios, which places the returned ObservableCollection as the
        ''' only element of the results array.
        ''' </summary>
        Private onEndGetProductosServiciosDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Points at OnGetProductosServiciosCompleted, which raises GetProductosServiciosCompleted
        ''' only if a handler is attached when the completion is posted.
        ''' </summary>
        Private onGetProductosServiciosCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginGetUsuariosDetalle, which reads only index 0 of the argument array, as
        ''' CveUsuario.
        ''' </summary>
        Private onBeginGetUsuariosDetalleDelegate As BeginOperationDelegate
        
        Private onEndGetUsuariosDetalleDelegate As EndOperationDelegate
        
        Private onGetUsuariosDetalleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginGetUsuariosRolesProcesos. Usuario, Contraseña and CveProceso travel in
        ''' the argument array until that method copies them into a new request Body.
        ''' </summary>
        Private onBeginGetUsuariosRolesProcesosDelegate As BeginOperationDelegate
        
        Private onEndGetUsuariosRolesProcesosDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for an operation whose End step yields an Integer. That Integer
        ''' reaches the handler boxed inside the results array.
        ''' </summary>
        Private onGetUsuariosRolesProcesosCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMetodosPagos takes no arguments, so the delegate stored here never reads the array it
        ''' receives.
        ''' </summary>
        Private onBeginGetMetodosPagosDelegate As BeginOperationDelegate
        
        Private onEndGetMetodosPagosDelegate As EndOperationDelegate
        
        Private onGetMetodosPagosCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginAddVenta, which passes the ClsVentaWS reference from slot 0 on to the
        ''' request Body as the same object.
        ''' </summary>
        Private onBeginAddVentaDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Holds OnEndAddVenta, whose results array carries one boxed Boolean.
        ''' </summary>
        Private onEndAddVentaDelegate As EndOperationDelegate
        
        Private onAddVentaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginGetVtaCortes, which expects five slots: two Strings followed by three
        ''' Integers.
        ''' </summary>
        Private onBeginGetVtaCortesDelegate As BeginOperationDelegate
        
        Private onEndGetVtaCortesDelegate As EndOperationDelegate
        
        Private onGetVtaCortesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginGetVta_MovimientosCajas, which reads two Integer slots, CveCorte and
        ''' then TipoMovimiento.
        ''' </summary>
        Private onBeginGetVta_MovimientosCajasDelegate As BeginOperationDelegate
        
        Private onEndGetVta_MovimientosCajasDelegate As EndOperationDelegate
        
        Private onGetVta_MovimientosCajasCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginAddVta_MovimientosCajas, which converts slot 2 back to Double before
        ''' the request Body is filled.
        ''' </summary>
        Private onBeginAddVta_MovimientosCajasDelegate As BeginOperationDelegate
        
        Private onEndAddVta_MovimientosCajasDelegate As EndOperationDelegate
        
        Private onAddVta_MovimientosCajasCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginAddVtaCortes. That method converts slot 0 back to Date and slot 1 back
        ''' to Decimal.
        ''' </summary>
        Private onBeginAddVtaCortesDelegate As BeginOperationDelegate
        
        Private onEndAddVtaCortesDelegate As EndOperationDelegate
        
        Private onAddVtaCortesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginUpdateFinalizadoVtaCortes. That method calls the interface Begin
        ''' directly, because this operation takes plain arguments and no request wrapper is built
        ''' for it.
        ''' </summary>
        Private onBeginUpdateFinalizadoVtaCortesDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Holds OnEndUpdateFinalizadoVtaCortes. It is the only End delegate here that gets its
        ''' result without unwrapping a response Body.
        ''' </summary>
        Private onEndUpdateFinalizadoVtaCortesDelegate As EndOperationDelegate
        
        Private onUpdateFinalizadoVtaCortesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginGetVentasPagoGet, which reads CveCorte and CveEmpresa from two Integer
        ''' slots.
        ''' </summary>
        Private onBeginGetVentasPagoGetDelegate As BeginOperationDelegate
        
        Private onEndGetVentasPagoGetDelegate As EndOperationDelegate
        
        Private onGetVentasPagoGetCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by OpenAsync. Unlike the operation delegates, it starts opening the client's
        ''' communication object rather than a service call.
        ''' </summary>
        Private onBeginOpenDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Holds OnEndOpen, which returns Nothing instead of a results array.
        ''' </summary>
        Private onEndOpenDelegate As EndOperationDelegate
        
        Private onOpenCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by CloseAsync to start an asynchronous close through ICommunicationObject.
        ''' </summary>
        Private onBeginCloseDelegate As BeginOperationDelegate
        
        Private onEndCloseDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Points at OnCloseCompleted. A closed communication object cannot be opened again, so
        ''' further calls after CloseCompleted need a new client instance.
        ''' </summary>
        Private onCloseCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the endpoint for this contract from the client configuration file.
        ''' </summary>
        Public Sub New()
            ' With no arguments, the base class looks in client configuration for the single
            ' endpoint whose contract is this interface. The lookup throws when configuration
            ' holds no such endpoint or more than one.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must name an endpoint entry in the client configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is matched against the name attribute of an endpoint entry in client
            ' configuration. The value "*" selects the only endpoint configured for this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces the address in the named configuration entry. The binding and
        ''' behaviors still come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string is turned into an EndpointAddress, so a value that is not a valid
            ' absolute URI makes this constructor throw.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' An EndpointAddress built elsewhere keeps any identity and headers it carries. The
            ' binding and behaviors still come from the named configuration entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied in code, so no endpoint entry from the configuration
        ''' file is used.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing is read from configuration here, so timeouts, security and message size
            ' limits come only from the binding object the caller passes.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Both accessors read InnerChannel, which creates the channel if none exists yet. Once the
        ''' channel exists the channel factory is open, and credentials and endpoint behaviors can
        ''' no longer be changed, so set those before touching this property.
        ''' </summary>
        Public Property CookieContainer() As System.Net.CookieContainer
            Get
                ' The getter returns Nothing, without throwing, when the binding has no cookie
                ' container support. A Nothing result therefore means cookies cannot be managed
                ' through this client.
                Dim cookieManager As System.ServiceModel.Channels.IHttpCookieContainerManager = Me.InnerChannel.GetProperty(Of System.ServiceModel.Channels.IHttpCookieContainerManager)()
                ' VB applies Is before Not, so this test reads as Not (cookieManager Is Nothing),
                ' the same as cookieManager IsNot Nothing.
                If (Not (cookieManager) Is Nothing) Then
                    ' Returns the container the manager currently holds, without wrapping it.
                    Return cookieManager.CookieContainer
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' Unlike the getter, the setter throws InvalidOperationException when the binding
                ' lacks an HttpCookieContainerBindingElement. Assign a container only when the
                ' binding includes that element.
                Dim cookieManager As System.ServiceModel.Channels.IHttpCookieContainerManager = Me.InnerChannel.GetProperty(Of System.ServiceModel.Channels.IHttpCookieContainerManager)()
                ' Same precedence as in the getter: the branch runs only when the binding supplied
                ' a cookie manager.
                If (Not (cookieManager) Is Nothing) Then
                    ' After this assignment, requests on this channel take their cookies from the
                    ' given container and store received cookies in it.
                    cookieManager.CookieContainer = value
                Else
                    ' The two string pieces are joined by & and a line continuation into one
                    ' message. The message names the binding element the caller must add.
                    Throw New System.InvalidOperationException("Unable to set the CookieContainer. Please make sure the binding contains an HttpCookieC"& _ 
                            "ontainerBindingElement.")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event fires once for every XxxAsync call that reaches completion,
        ''' including calls that failed. Check e.Error and e.Cancelled before reading the result.
        ''' </summary>
        Public Event HelloWorldCompleted As System.EventHandler(Of HelloWorldCompletedEventArgs)
        
        ''' <summary>
        ''' The handler receives GetProductosServiciosCompletedEventArgs built from a one-element
        ''' results array. That element is the ObservableCollection of ClsProductosServiciosWS
        ''' returned by EndGetProductosServicios.
        ''' </summary>
        Public Event GetProductosServiciosCompleted As System.EventHandler(Of GetProductosServiciosCompletedEventArgs)
        
        ''' <summary>
        ''' The results array behind these args holds one UsuarioWS, not a collection.
        ''' </summary>
        Public Event GetUsuariosDetalleCompleted As System.EventHandler(Of GetUsuariosDetalleCompletedEventArgs)
        
        ''' <summary>
        ''' The results array behind these args holds one boxed Integer taken from the
        ''' GetUsuariosRolesProcesos response Body.
        ''' </summary>
        Public Event GetUsuariosRolesProcesosCompleted As System.EventHandler(Of GetUsuariosRolesProcesosCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the ObservableCollection of ClsMetodosPagoWS.
        ''' </summary>
        Public Event GetMetodosPagosCompleted As System.EventHandler(Of GetMetodosPagosCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the boxed Boolean from the AddVenta response Body.
        ''' </summary>
        Public Event AddVentaCompleted As System.EventHandler(Of AddVentaCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the ObservableCollection of ClsVtaCortesWS.
        ''' </summary>
        Public Event GetVtaCortesCompleted As System.EventHandler(Of GetVtaCortesCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the ObservableCollection of ClsMovimientosCajaWS.
        ''' </summary>
        Public Event GetVta_MovimientosCajasCompleted As System.EventHandler(Of GetVta_MovimientosCajasCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the Integer from the AddVta_MovimientosCajas response Body.
        ''' </summary>
        Public Event AddVta_MovimientosCajasCompleted As System.EventHandler(Of AddVta_MovimientosCajasCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the Integer from the AddVtaCortes response Body.
        ''' </summary>
        Public Event AddVtaCortesCompleted As System.EventHandler(Of AddVtaCortesCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the Boolean returned directly by EndUpdateFinalizadoVtaCortes,
        ''' with no Body in between.
        ''' </summary>
        Public Event UpdateFinalizadoVtaCortesCompleted As System.EventHandler(Of UpdateFinalizadoVtaCortesCompletedEventArgs)
        
        ''' <summary>
        ''' The results array holds the ObservableCollection of ClsVtaVentasPagoWS.
        ''' </summary>
        Public Event GetVentasPagoGetCompleted As System.EventHandler(Of GetVentasPagoGetCompletedEventArgs)
        
        ''' <summary>
        ''' Open and Close report no result value, only the error, the cancellation flag and the
        ''' user state.
        ''' </summary>
        Public Event OpenCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Raised by OnCloseCompleted with the same three values that OpenCompleted carries.
        ''' </summary>
        Public Event CloseCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides the raw Begin/End pairs from default IntelliSense
        ''' listings. The XxxAsync methods and their events stay visible.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginHelloWorld(ByVal request As PV6.WS_PuntoVenta.HelloWorldRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginHelloWorld
            ' MyBase.Channel is the object CreateChannel returns, so the wrapper goes to the
            ' nested channel class, which starts the call by operation name. Hand the IAsyncResult
            ' returned here to the member that implements EndHelloWorld.
            Return MyBase.Channel.BeginHelloWorld(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Shares the name of the public Begin but takes no request, so VB picks between the two by
        ''' argument list. Only OnBeginHelloWorld calls this overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginHelloWorld(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' HelloWorld takes no arguments, but the request wrapper still gets an empty Body
            ' object.
            Dim inValue As PV6.WS_PuntoVenta.HelloWorldRequest = New PV6.WS_PuntoVenta.HelloWorldRequest()
            ' Without this line the request would go out with a Body of Nothing.
            inValue.Body = New PV6.WS_PuntoVenta.HelloWorldRequestBody()
            ' The new wrapper travels through the public Begin to the channel. callback and
            ' asyncState pass through untouched, so InvokeAsync gets control back when the call
            ' finishes.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginHelloWorld(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The prefix is needed because this member and the private EndHelloWorld both take one
        ''' IAsyncResult and differ only in return type, which VB does not allow for two members of
        ''' the same name. Through a WS_PuntoVentaSoap reference it is still reached as
        ''' EndHelloWorld.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndHelloWorld(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.HelloWorldResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndHelloWorld
            ' Returns the full response wrapper. Only the private EndHelloWorld unwraps its Body.
            Return MyBase.Channel.EndHelloWorld(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndHelloWorld(ByVal result As System.IAsyncResult) As String
            ' The cast to the contract interface selects the public implementing member. Without
            ' it, EndHelloWorld(result) would bind to this private method itself and call itself
            ' without end.
            Dim retVal As PV6.WS_PuntoVenta.HelloWorldResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndHelloWorld(result)
            ' Only the single result field of the response Body is passed on. The rest of the
            ' response wrapper is dropped here.
            Return retVal.Body.HelloWorldResult
        End Function
        
        ''' <summary>
        ''' Matches BeginOperationDelegate so InvokeAsync can start the call. inValues is not read
        ''' because HelloWorld has no arguments.
        ''' </summary>
        Private Function OnBeginHelloWorld(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginHelloWorld(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Matches EndOperationDelegate. Packing the String into a new one-element array lets the
        ''' single InvokeAsync path serve operations with different result types.
        ''' </summary>
        Private Function OnEndHelloWorld(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndHelloWorld(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The signature matches SendOrPostCallback, which is why state is typed Object and must be
        ''' cast back below.
        ''' </summary>
        Private Sub OnHelloWorldCompleted(ByVal state As Object)
            ' This reads the hidden backing field of the event, so the completion is dropped if
            ' nothing is subscribed at that moment. Attach a handler before calling
            ' HelloWorldAsync.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that ClientBase.InvokeAsync passes to
                ' the completion callback. e.Results is the array returned by OnEndHelloWorld. An
                ' exception thrown in the Begin or End step arrives as e.Error instead.
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                ' The completed-event args receive the whole results array. HelloWorld returns one
                ' String, so that array has one element.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Completions of overlapping calls started this
        ''' way cannot be told apart by e.UserState.
        ''' </summary>
        Public Sub HelloWorldAsync()
            ' Delegates to the overload below, so both overloads share the same delegate setup.
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged as e.UserState. Every call to this operation raises
        ''' the same HelloWorldCompleted event, so a distinct userState per call is how a handler
        ''' tells overlapping calls apart.
        ''' </summary>
        Public Sub HelloWorldAsync(ByVal userState As Object)
            ' The three delegates are created once per client instance, on first use, and reused
            ' for every later call.
            If (Me.onBeginHelloWorldDelegate Is Nothing) Then
                ' AddressOf binds the delegate to this client instance, so every later completion
                ' calls back into the same object.
                Me.onBeginHelloWorldDelegate = AddressOf Me.OnBeginHelloWorld
            End If
            If (Me.onEndHelloWorldDelegate Is Nothing) Then
                Me.onEndHelloWorldDelegate = AddressOf Me.OnEndHelloWorld
            End If
            If (Me.onHelloWorldCompletedDelegate Is Nothing) Then
                ' The completion delegate checks for subscribers only when the call finishes, not
                ' when it starts.
                Me.onHelloWorldCompletedDelegate = AddressOf Me.OnHelloWorldCompleted
            End If
            ' HelloWorld takes no arguments, so inValues is Nothing and OnBeginHelloWorld never
            ' reads it. InvokeAsync raises the completion through the synchronization context
            ' captured when the call starts. In a UI app the Completed event therefore runs on the
            ' thread that started the call.
            MyBase.InvokeAsync(Me.onBeginHelloWorldDelegate, Nothing, Me.onEndHelloWorldDelegate, Me.onHelloWorldCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the caller's wrapper unchanged. When this overload is used directly, every
        ''' field of the Body must already be set by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetProductosServicios(ByVal request As PV6.WS_PuntoVenta.GetProductosServiciosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetProductosServicios
            Return MyBase.Channel.BeginGetProductosServicios(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The six values arrive here already typed, after OnBeginGetProductosServicios has
        ''' converted them out of the argument array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetProductosServicios(ByVal CvePS As Integer, ByVal CveClasificacion As Integer, ByVal Codigo As String, ByVal PS As String, ByVal CveEmpresa As Integer, ByVal CveSucursal As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A new request and Body are built for every call, so values from earlier calls never
            ' carry over.
            Dim inValue As PV6.WS_PuntoVenta.GetProductosServiciosRequest = New PV6.WS_PuntoVenta.GetProductosServiciosRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetProductosServiciosRequestBody()
            ' Every parameter is copied into the Body as given. No value is validated or defaulted
            ' here.
            inValue.Body.CvePS = CvePS
            inValue.Body.CveClasificacion = CveClasificacion
            inValue.Body.Codigo = Codigo
            inValue.Body.PS = PS
            inValue.Body.CveEmpresa = CveEmpresa
            inValue.Body.CveSucursal = CveSucursal
            ' The interface call reaches the public BeginGetProductosServicios, which passes the
            ' filled wrapper to the channel.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetProductosServicios(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed for the same reason as the HelloWorld End: the private EndGetProductosServicios
        ''' has the same parameter list and a different return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetProductosServicios(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetProductosServiciosResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetProductosServicios
            Return MyBase.Channel.EndGetProductosServicios(result)
        End Function
        
        ''' <summary>
        ''' Returns only the collection. A response whose Body is Nothing makes the next line throw
        ''' NullReferenceException, and InvokeAsync reports that like any other failure of the End
        ''' step.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetProductosServicios(ByVal result As System.IAsyncResult) As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsProductosServiciosWS)
            ' The cast selects the prefixed public End through the interface. A plain
            ' Me.EndGetProductosServicios(result) would resolve to this private method and
            ' recurse.
            Dim retVal As PV6.WS_PuntoVenta.GetProductosServiciosResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetProductosServicios(result)
            ' Whatever the Body holds, Nothing included, is returned unchanged.
            Return retVal.Body.GetProductosServiciosResult
        End Function
        
        Private Function OnBeginGetProductosServicios(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each index must match the position in the array built by GetProductosServiciosAsync:
            ' 0 CvePS, 1 CveClasificacion, 2 Codigo, 3 PS, 4 CveEmpresa, 5 CveSucursal. If only
            ' one side is reordered, CType converts the wrong value or throws
            ' InvalidCastException.
            Dim CvePS As Integer = CType(inValues(0),Integer)
            Dim CveClasificacion As Integer = CType(inValues(1),Integer)
            Dim Codigo As String = CType(inValues(2),String)
            Dim PS As String = CType(inValues(3),String)
            Dim CveEmpresa As Integer = CType(inValues(4),Integer)
            Dim CveSucursal As Integer = CType(inValues(5),Integer)
            ' After conversion the six values go to the private Begin, which builds a fresh
            ' request from them.
            Return Me.BeginGetProductosServicios(CvePS, CveClasificacion, Codigo, PS, CveEmpresa, CveSucursal, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The collection becomes element 0 of the results array and reaches the handler inside
        ''' e.Results.
        ''' </summary>
        Private Function OnEndGetProductosServicios(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsProductosServiciosWS) = Me.EndGetProductosServicios(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event fires only if a handler is attached at the moment the completion is posted.
        ''' </summary>
        Private Sub OnGetProductosServiciosCompleted(ByVal state As Object)
            If (Not (Me.GetProductosServiciosCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                ' e.Results is passed on whole. The typed args class decides how the collection is
                ' read from it.
                RaiseEvent GetProductosServiciosCompleted(Me, New GetProductosServiciosCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Example: GetProductosServiciosAsync(5, 2, "A1", "x", 1, 3) puts CvePS 5 at index 0 and
        ''' CveSucursal 3 at index 5, with userState Nothing.
        ''' </summary>
        Public Sub GetProductosServiciosAsync(ByVal CvePS As Integer, ByVal CveClasificacion As Integer, ByVal Codigo As String, ByVal PS As String, ByVal CveEmpresa As Integer, ByVal CveSucursal As Integer)
            Me.GetProductosServiciosAsync(CvePS, CveClasificacion, Codigo, PS, CveEmpresa, CveSucursal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Calls may overlap. The shared delegates carry no per-call data, because each call's
        ''' values travel in its own new argument array and its userState.
        ''' </summary>
        Public Sub GetProductosServiciosAsync(ByVal CvePS As Integer, ByVal CveClasificacion As Integer, ByVal Codigo As String, ByVal PS As String, ByVal CveEmpresa As Integer, ByVal CveSucursal As Integer, ByVal userState As Object)
            If (Me.onBeginGetProductosServiciosDelegate Is Nothing) Then
                Me.onBeginGetProductosServiciosDelegate = AddressOf Me.OnBeginGetProductosServicios
            End If
            If (Me.onEndGetProductosServiciosDelegate Is Nothing) Then
                Me.onEndGetProductosServiciosDelegate = AddressOf Me.OnEndGetProductosServicios
            End If
            If (Me.onGetProductosServiciosCompletedDelegate Is Nothing) Then
                Me.onGetProductosServiciosCompletedDelegate = AddressOf Me.OnGetProductosServiciosCompleted
            End If
            ' The element order of this array is the agreement with OnBeginGetProductosServicios.
            ' The Integer arguments are boxed into Object slots here and unboxed there.
            MyBase.InvokeAsync(Me.onBeginGetProductosServiciosDelegate, New Object() {CvePS, CveClasificacion, Codigo, PS, CveEmpresa, CveSucursal}, Me.onEndGetProductosServiciosDelegate, Me.onGetProductosServiciosCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the wrapper directly. Code that already holds a GetUsuariosDetalleRequest can call
        ''' it through a WS_PuntoVentaSoap reference and skip the event path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_BeginGetUsuariosDetalle(ByVal request As PV6.WS_PuntoVenta.GetUsuariosDetalleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetUsuariosDetalle
            Return MyBase.Channel.BeginGetUsuariosDetalle(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds a Body with one field. CveUsuario is sent as given, with no check for zero or
        ''' negative values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetUsuariosDetalle(ByVal CveUsuario As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.GetUsuariosDetalleRequest = New PV6.WS_PuntoVenta.GetUsuariosDetalleRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetUsuariosDetalleRequestBody()
            inValue.Body.CveUsuario = CveUsuario
            ' The public member that implements BeginGetUsuariosDetalle has a prefixed name. The
            ' cast to the interface is therefore the only way this plain-named call reaches it.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetUsuariosDetalle(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response wrapper; the private End below takes the UsuarioWS out of its
        ''' Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetUsuariosDetalle(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetUsuariosDetalleResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetUsuariosDetalle
            Return MyBase.Channel.EndGetUsuariosDetalle(result)
        End Function
        
        ''' <summary>
        ''' This operation returns a single UsuarioWS, not a collection.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetUsuariosDetalle(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.UsuarioWS
            Dim retVal As PV6.WS_PuntoVenta.GetUsuariosDetalleResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetUsuariosDetalle(result)
            ' Returns the UsuarioWS held in the response Body, or Nothing if the Body holds none.
            Return retVal.Body.GetUsuariosDetalleResult
        End Function
        
        Private Function OnBeginGetUsuariosDetalle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' inValues holds exactly one element, the boxed CveUsuario placed there by
            ' GetUsuariosDetalleAsync.
            Dim CveUsuario As Integer = CType(inValues(0),Integer)
            ' The converted CveUsuario goes to the private Begin, which wraps it in a new request.
            Return Me.BeginGetUsuariosDetalle(CveUsuario, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The UsuarioWS becomes the only element of the results array.
        ''' </summary>
        Private Function OnEndGetUsuariosDetalle(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As PV6.WS_PuntoVenta.UsuarioWS = Me.EndGetUsuariosDetalle(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The cast relies on InvokeAsync posting its own InvokeAsyncCompletedEventArgs as state.
        ''' Any other object would throw InvalidCastException.
        ''' </summary>
        Private Sub OnGetUsuariosDetalleCompleted(ByVal state As Object)
            If (Not (Me.GetUsuariosDetalleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState pass on together with the results array.
                RaiseEvent GetUsuariosDetalleCompleted(Me, New GetUsuariosDetalleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With a Nothing userState, handlers cannot use e.UserState to match this completion to
        ''' its call.
        ''' </summary>
        Public Sub GetUsuariosDetalleAsync(ByVal CveUsuario As Integer)
            Me.GetUsuariosDetalleAsync(CveUsuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: GetUsuariosDetalleAsync(7, "load") boxes 7 into slot 0 and hands "load" back
        ''' later as e.UserState.
        ''' </summary>
        Public Sub GetUsuariosDetalleAsync(ByVal CveUsuario As Integer, ByVal userState As Object)
            If (Me.onBeginGetUsuariosDetalleDelegate Is Nothing) Then
                Me.onBeginGetUsuariosDetalleDelegate = AddressOf Me.OnBeginGetUsuariosDetalle
            End If
            If (Me.onEndGetUsuariosDetalleDelegate Is Nothing) Then
                Me.onEndGetUsuariosDetalleDelegate = AddressOf Me.OnEndGetUsuariosDetalle
            End If
            If (Me.onGetUsuariosDetalleCompletedDelegate Is Nothing) Then
                Me.onGetUsuariosDetalleCompletedDelegate = AddressOf Me.OnGetUsuariosDetalleCompleted
            End If
            ' The single-slot array is built here and read back in OnBeginGetUsuariosDetalle.
            MyBase.InvokeAsync(Me.onBeginGetUsuariosDetalleDelegate, New Object() {CveUsuario}, Me.onEndGetUsuariosDetalleDelegate, Me.onGetUsuariosDetalleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name. It forwards the request wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUsuariosRolesProcesos(ByVal request As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetUsuariosRolesProcesos
            Return MyBase.Channel.BeginGetUsuariosRolesProcesos(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Usuario, Contraseña and CveProceso are copied into the request Body unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetUsuariosRolesProcesos(ByVal Usuario As String, ByVal Contraseña As String, ByVal CveProceso As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A new request per call keeps the values of earlier calls out of this one.
            Dim inValue As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosRequest = New PV6.WS_PuntoVenta.GetUsuariosRolesProcesosRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetUsuariosRolesProcesosRequestBody()
            inValue.Body.Usuario = Usuario
            ' Contraseña is placed into the Body as given, with no transformation here.
            inValue.Body.Contraseña = Contraseña
            inValue.Body.CveProceso = CveProceso
            ' The interface call reaches the public BeginGetUsuariosRolesProcesos, which passes
            ' the wrapper to the channel.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetUsuariosRolesProcesos(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndGetUsuariosRolesProcesos has the same single
        ''' IAsyncResult parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetUsuariosRolesProcesos(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetUsuariosRolesProcesos
            Return MyBase.Channel.EndGetUsuariosRolesProcesos(result)
        End Function
        
        ''' <summary>
        ''' Returns the Integer read straight from the response Body. The service defines what the
        ''' number means.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetUsuariosRolesProcesos(ByVal result As System.IAsyncResult) As Integer
            Dim retVal As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetUsuariosRolesProcesos(result)
            Return retVal.Body.GetUsuariosRolesProcesosResult
        End Function
        
        Private Function OnBeginGetUsuariosRolesProcesos(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot 0 is Usuario, slot 1 is Contraseña and slot 2 is CveProceso, matching the array
            ' built in GetUsuariosRolesProcesosAsync.
            Dim Usuario As String = CType(inValues(0),String)
            Dim Contraseña As String = CType(inValues(1),String)
            Dim CveProceso As Integer = CType(inValues(2),Integer)
            ' The three converted values go on to the private Begin in the same order.
            Return Me.BeginGetUsuariosRolesProcesos(Usuario, Contraseña, CveProceso, callback, asyncState)
        End Function
        
        Private Function OnEndGetUsuariosRolesProcesos(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed as the single element of the results array.
            Dim retVal As Integer = Me.EndGetUsuariosRolesProcesos(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Fires GetUsuariosRolesProcesosCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetUsuariosRolesProcesosCompleted(ByVal state As Object)
            If (Not (Me.GetUsuariosRolesProcesosCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetUsuariosRolesProcesosCompleted(Me, New GetUsuariosRolesProcesosCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passing Nothing as userState leaves handlers nothing to tell overlapping calls apart by.
        ''' </summary>
        Public Sub GetUsuariosRolesProcesosAsync(ByVal Usuario As String, ByVal Contraseña As String, ByVal CveProceso As Integer)
            Me.GetUsuariosRolesProcesosAsync(Usuario, Contraseña, CveProceso, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: GetUsuariosRolesProcesosAsync("u1", "p1", 4, tag) fills slots 0 to 2 with "u1",
        ''' "p1" and a boxed 4, and returns tag as e.UserState.
        ''' </summary>
        Public Sub GetUsuariosRolesProcesosAsync(ByVal Usuario As String, ByVal Contraseña As String, ByVal CveProceso As Integer, ByVal userState As Object)
            If (Me.onBeginGetUsuariosRolesProcesosDelegate Is Nothing) Then
                Me.onBeginGetUsuariosRolesProcesosDelegate = AddressOf Me.OnBeginGetUsuariosRolesProcesos
            End If
            If (Me.onEndGetUsuariosRolesProcesosDelegate Is Nothing) Then
                Me.onEndGetUsuariosRolesProcesosDelegate = AddressOf Me.OnEndGetUsuariosRolesProcesos
            End If
            If (Me.onGetUsuariosRolesProcesosCompletedDelegate Is Nothing) Then
                Me.onGetUsuariosRolesProcesosCompletedDelegate = AddressOf Me.OnGetUsuariosRolesProcesosCompleted
            End If
            ' The array order here must stay in step with the reads in
            ' OnBeginGetUsuariosRolesProcesos.
            MyBase.InvokeAsync(Me.onBeginGetUsuariosRolesProcesosDelegate, New Object() {Usuario, Contraseña, CveProceso}, Me.onEndGetUsuariosRolesProcesosDelegate, Me.onGetUsuariosRolesProcesosCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name; the caller's wrapper goes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetMetodosPagos(ByVal request As PV6.WS_PuntoVenta.GetMetodosPagosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetMetodosPagos
            Return MyBase.Channel.BeginGetMetodosPagos(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only callback and state. The Body is created empty because the operation has no
        ''' inputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetMetodosPagos(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.GetMetodosPagosRequest = New PV6.WS_PuntoVenta.GetMetodosPagosRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetMetodosPagosRequestBody()
            ' Reaches the public BeginGetMetodosPagos through the interface.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetMetodosPagos(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndGetMetodosPagos has the same parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetMetodosPagos(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetMetodosPagosResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetMetodosPagos
            Return MyBase.Channel.EndGetMetodosPagos(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetMetodosPagos(ByVal result As System.IAsyncResult) As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMetodosPagoWS)
            Dim retVal As PV6.WS_PuntoVenta.GetMetodosPagosResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetMetodosPagos(result)
            ' Returns the ObservableCollection from the Body as it is.
            Return retVal.Body.GetMetodosPagosResult
        End Function
        
        Private Function OnBeginGetMetodosPagos(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes only callback and asyncState on, because no argument values exist for this
            ' operation.
            Return Me.BeginGetMetodosPagos(callback, asyncState)
        End Function
        
        Private Function OnEndGetMetodosPagos(ByVal result As System.IAsyncResult) As Object()
            ' The collection becomes element 0 of the results array.
            Dim retVal As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMetodosPagoWS) = Me.EndGetMetodosPagos(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetMetodosPagosCompleted with the collection inside e.Results.
        ''' </summary>
        Private Sub OnGetMetodosPagosCompleted(ByVal state As Object)
            If (Not (Me.GetMetodosPagosCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetMetodosPagosCompleted(Me, New GetMetodosPagosCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Sub GetMetodosPagosAsync()
            Me.GetMetodosPagosAsync(Nothing)
        End Sub
        
        Public Sub GetMetodosPagosAsync(ByVal userState As Object)
            If (Me.onBeginGetMetodosPagosDelegate Is Nothing) Then
                Me.onBeginGetMetodosPagosDelegate = AddressOf Me.OnBeginGetMetodosPagos
            End If
            If (Me.onEndGetMetodosPagosDelegate Is Nothing) Then
                Me.onEndGetMetodosPagosDelegate = AddressOf Me.OnEndGetMetodosPagos
            End If
            If (Me.onGetMetodosPagosCompletedDelegate Is Nothing) Then
                Me.onGetMetodosPagosCompletedDelegate = AddressOf Me.OnGetMetodosPagosCompleted
            End If
            ' GetMetodosPagos takes no arguments, so inValues is Nothing. OnBeginGetMetodosPagos
            ' ignores it.
            MyBase.InvokeAsync(Me.onBeginGetMetodosPagosDelegate, Nothing, Me.onEndGetMetodosPagosDelegate, Me.onGetMetodosPagosCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the AddVentaRequest unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_BeginAddVenta(ByVal request As PV6.WS_PuntoVenta.AddVentaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginAddVenta
            Return MyBase.Channel.BeginAddVenta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ClsVentaWS reference is stored in the Body as the same object. Nothing here copies
        ''' or checks it, and a Nothing value is passed on as well.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginAddVenta(ByVal Parametros As PV6.WS_PuntoVenta.ClsVentaWS, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.AddVentaRequest = New PV6.WS_PuntoVenta.AddVentaRequest()
            inValue.Body = New PV6.WS_PuntoVenta.AddVentaRequestBody()
            inValue.Body.Parametros = Parametros
            ' The public member that implements BeginAddVenta has a prefixed name, so this call
            ' only reaches it through the interface cast.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginAddVenta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndAddVenta takes the same single IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndAddVenta(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVentaResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndAddVenta
            Return MyBase.Channel.EndAddVenta(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndAddVenta(ByVal result As System.IAsyncResult) As Boolean
            Dim retVal As PV6.WS_PuntoVenta.AddVentaResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndAddVenta(result)
            ' The Boolean in the Body is the only value kept from the response.
            Return retVal.Body.AddVentaResult
        End Function
        
        Private Function OnBeginAddVenta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot 0 holds the ClsVentaWS reference exactly as the caller passed it to
            ' AddVentaAsync. Changes the caller makes to that object before the Begin step runs
            ' are included in the request.
            Dim Parametros As PV6.WS_PuntoVenta.ClsVentaWS = CType(inValues(0),PV6.WS_PuntoVenta.ClsVentaWS)
            ' The reference from slot 0 goes to the private Begin, which puts it in a new request.
            Return Me.BeginAddVenta(Parametros, callback, asyncState)
        End Function
        
        Private Function OnEndAddVenta(ByVal result As System.IAsyncResult) As Object()
            ' The Boolean is boxed as element 0 of the results array.
            Dim retVal As Boolean = Me.EndAddVenta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AddVentaCompleted with the boxed Boolean in e.Results.
        ''' </summary>
        Private Sub OnAddVentaCompleted(ByVal state As Object)
            If (Not (Me.AddVentaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent AddVentaCompleted(Me, New AddVentaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Sub AddVentaAsync(ByVal Parametros As PV6.WS_PuntoVenta.ClsVentaWS)
            Me.AddVentaAsync(Parametros, Nothing)
        End Sub
        
        Public Sub AddVentaAsync(ByVal Parametros As PV6.WS_PuntoVenta.ClsVentaWS, ByVal userState As Object)
            If (Me.onBeginAddVentaDelegate Is Nothing) Then
                Me.onBeginAddVentaDelegate = AddressOf Me.OnBeginAddVenta
            End If
            If (Me.onEndAddVentaDelegate Is Nothing) Then
                Me.onEndAddVentaDelegate = AddressOf Me.OnEndAddVenta
            End If
            If (Me.onAddVentaCompletedDelegate Is Nothing) Then
                Me.onAddVentaCompletedDelegate = AddressOf Me.OnAddVentaCompleted
            End If
            ' The one-slot array holds the ClsVentaWS reference, not a copy, and OnBeginAddVenta
            ' reads it back.
            MyBase.InvokeAsync(Me.onBeginAddVentaDelegate, New Object() {Parametros}, Me.onEndAddVentaDelegate, Me.onAddVentaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name; forwards the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetVtaCortes(ByVal request As PV6.WS_PuntoVenta.GetVtaCortesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetVtaCortes
            Return MyBase.Channel.BeginGetVtaCortes(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' FechaI and FechaF are strings passed on without parsing or formatting, so the caller
        ''' decides the date format the service receives. Finalizado is sent as an Integer, not a
        ''' Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetVtaCortes(ByVal FechaI As String, ByVal FechaF As String, ByVal CveUsuario As Integer, ByVal CveEmpresa As Integer, ByVal Finalizado As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A fresh request carries only this call's five values.
            Dim inValue As PV6.WS_PuntoVenta.GetVtaCortesRequest = New PV6.WS_PuntoVenta.GetVtaCortesRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetVtaCortesRequestBody()
            inValue.Body.FechaI = FechaI
            inValue.Body.FechaF = FechaF
            inValue.Body.CveUsuario = CveUsuario
            inValue.Body.CveEmpresa = CveEmpresa
            ' Finalizado is sent as whatever Integer the caller gives. No range is enforced here.
            inValue.Body.Finalizado = Finalizado
            ' Reaches the public BeginGetVtaCortes through the interface.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetVtaCortes(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndGetVtaCortes shares its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetVtaCortes(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVtaCortesResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetVtaCortes
            Return MyBase.Channel.EndGetVtaCortes(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetVtaCortes(ByVal result As System.IAsyncResult) As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaCortesWS)
            Dim retVal As PV6.WS_PuntoVenta.GetVtaCortesResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetVtaCortes(result)
            ' Returns the ObservableCollection of ClsVtaCortesWS from the Body as it is.
            Return retVal.Body.GetVtaCortesResult
        End Function
        
        Private Function OnBeginGetVtaCortes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slots 0 to 4 are FechaI, FechaF, CveUsuario, CveEmpresa and Finalizado, in the order
            ' used by GetVtaCortesAsync.
            Dim FechaI As String = CType(inValues(0),String)
            Dim FechaF As String = CType(inValues(1),String)
            Dim CveUsuario As Integer = CType(inValues(2),Integer)
            Dim CveEmpresa As Integer = CType(inValues(3),Integer)
            Dim Finalizado As Integer = CType(inValues(4),Integer)
            ' The five converted values go to the private Begin in the order it declares them.
            Return Me.BeginGetVtaCortes(FechaI, FechaF, CveUsuario, CveEmpresa, Finalizado, callback, asyncState)
        End Function
        
        Private Function OnEndGetVtaCortes(ByVal result As System.IAsyncResult) As Object()
            ' The collection becomes element 0 of the results array.
            Dim retVal As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaCortesWS) = Me.EndGetVtaCortes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetVtaCortesCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnGetVtaCortesCompleted(ByVal state As Object)
            If (Not (Me.GetVtaCortesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetVtaCortesCompleted(Me, New GetVtaCortesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The dates travel as strings, so a caller holding Date values must format them before
        ''' calling.
        ''' </summary>
        Public Sub GetVtaCortesAsync(ByVal FechaI As String, ByVal FechaF As String, ByVal CveUsuario As Integer, ByVal CveEmpresa As Integer, ByVal Finalizado As Integer)
            ' Uses Nothing as userState.
            Me.GetVtaCortesAsync(FechaI, FechaF, CveUsuario, CveEmpresa, Finalizado, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: GetVtaCortesAsync("d1", "d2", 3, 1, 0) fills the array with "d1" at 0, "d2" at
        ''' 1, 3 at 2, 1 at 3 and 0 at 4.
        ''' </summary>
        Public Sub GetVtaCortesAsync(ByVal FechaI As String, ByVal FechaF As String, ByVal CveUsuario As Integer, ByVal CveEmpresa As Integer, ByVal Finalizado As Integer, ByVal userState As Object)
            If (Me.onBeginGetVtaCortesDelegate Is Nothing) Then
                Me.onBeginGetVtaCortesDelegate = AddressOf Me.OnBeginGetVtaCortes
            End If
            If (Me.onEndGetVtaCortesDelegate Is Nothing) Then
                Me.onEndGetVtaCortesDelegate = AddressOf Me.OnEndGetVtaCortes
            End If
            If (Me.onGetVtaCortesCompletedDelegate Is Nothing) Then
                Me.onGetVtaCortesCompletedDelegate = AddressOf Me.OnGetVtaCortesCompleted
            End If
            ' The slot order built here is the one OnBeginGetVtaCortes reads.
            MyBase.InvokeAsync(Me.onBeginGetVtaCortesDelegate, New Object() {FechaI, FechaF, CveUsuario, CveEmpresa, Finalizado}, Me.onEndGetVtaCortesDelegate, Me.onGetVtaCortesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name; forwards the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetVta_MovimientosCajas(ByVal request As PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetVta_MovimientosCajas
            Return MyBase.Channel.BeginGetVta_MovimientosCajas(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' CveCorte and TipoMovimiento are sent exactly as given. No range is checked here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetVta_MovimientosCajas(ByVal CveCorte As Integer, ByVal TipoMovimiento As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequest = New PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequestBody()
            inValue.Body.CveCorte = CveCorte
            ' Both Integers go into the Body as passed.
            inValue.Body.TipoMovimiento = TipoMovimiento
            ' Reaches the public BeginGetVta_MovimientosCajas through the interface.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetVta_MovimientosCajas(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndGetVta_MovimientosCajas shares its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetVta_MovimientosCajas(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetVta_MovimientosCajas
            Return MyBase.Channel.EndGetVta_MovimientosCajas(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetVta_MovimientosCajas(ByVal result As System.IAsyncResult) As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMovimientosCajaWS)
            Dim retVal As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetVta_MovimientosCajas(result)
            ' Returns the ObservableCollection of ClsMovimientosCajaWS from the Body as it is.
            Return retVal.Body.GetVta_MovimientosCajasResult
        End Function
        
        ''' <summary>
        ''' Slot 0 is CveCorte and slot 1 is TipoMovimiento, the order used in
        ''' GetVta_MovimientosCajasAsync.
        ''' </summary>
        Private Function OnBeginGetVta_MovimientosCajas(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim CveCorte As Integer = CType(inValues(0),Integer)
            Dim TipoMovimiento As Integer = CType(inValues(1),Integer)
            Return Me.BeginGetVta_MovimientosCajas(CveCorte, TipoMovimiento, callback, asyncState)
        End Function
        
        Private Function OnEndGetVta_MovimientosCajas(ByVal result As System.IAsyncResult) As Object()
            ' The collection becomes element 0 of the results array.
            Dim retVal As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMovimientosCajaWS) = Me.EndGetVta_MovimientosCajas(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetVta_MovimientosCajasCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnGetVta_MovimientosCajasCompleted(ByVal state As Object)
            If (Not (Me.GetVta_MovimientosCajasCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetVta_MovimientosCajasCompleted(Me, New GetVta_MovimientosCajasCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Sub GetVta_MovimientosCajasAsync(ByVal CveCorte As Integer, ByVal TipoMovimiento As Integer)
            Me.GetVta_MovimientosCajasAsync(CveCorte, TipoMovimiento, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: GetVta_MovimientosCajasAsync(12, 2) puts 12 at slot 0 and 2 at slot 1.
        ''' </summary>
        Public Sub GetVta_MovimientosCajasAsync(ByVal CveCorte As Integer, ByVal TipoMovimiento As Integer, ByVal userState As Object)
            If (Me.onBeginGetVta_MovimientosCajasDelegate Is Nothing) Then
                Me.onBeginGetVta_MovimientosCajasDelegate = AddressOf Me.OnBeginGetVta_MovimientosCajas
            End If
            If (Me.onEndGetVta_MovimientosCajasDelegate Is Nothing) Then
                Me.onEndGetVta_MovimientosCajasDelegate = AddressOf Me.OnEndGetVta_MovimientosCajas
            End If
            If (Me.onGetVta_MovimientosCajasCompletedDelegate Is Nothing) Then
                Me.onGetVta_MovimientosCajasCompletedDelegate = AddressOf Me.OnGetVta_MovimientosCajasCompleted
            End If
            ' Each call gets its own two-slot array, so overlapping calls do not share argument
            ' values.
            MyBase.InvokeAsync(Me.onBeginGetVta_MovimientosCajasDelegate, New Object() {CveCorte, TipoMovimiento}, Me.onEndGetVta_MovimientosCajasDelegate, Me.onGetVta_MovimientosCajasCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name; forwards the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAddVta_MovimientosCajas(ByVal request As PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginAddVta_MovimientosCajas
            Return MyBase.Channel.BeginAddVta_MovimientosCajas(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Importe is a Double, while AddVtaCortes takes ImporteInicial as a Decimal. A Decimal
        ''' amount widens to Double without a cast even under Option Strict. For example, 0.1D
        ''' becomes the nearest Double, about 0.1000000000000000055, before it is sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginAddVta_MovimientosCajas(ByVal CveCorte As Integer, ByVal CveUsuario As Integer, ByVal Importe As Double, ByVal Descripcion As String, ByVal TipoMovimiento As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequest = New PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequest()
            inValue.Body = New PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequestBody()
            inValue.Body.CveCorte = CveCorte
            inValue.Body.CveUsuario = CveUsuario
            ' The Double goes into the Body without rounding here.
            inValue.Body.Importe = Importe
            ' Descripcion is copied as given. A Nothing string is passed on as Nothing.
            inValue.Body.Descripcion = Descripcion
            inValue.Body.TipoMovimiento = TipoMovimiento
            ' Reaches the public BeginAddVta_MovimientosCajas through the interface.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginAddVta_MovimientosCajas(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndAddVta_MovimientosCajas shares its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndAddVta_MovimientosCajas(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndAddVta_MovimientosCajas
            Return MyBase.Channel.EndAddVta_MovimientosCajas(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndAddVta_MovimientosCajas(ByVal result As System.IAsyncResult) As Integer
            Dim retVal As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndAddVta_MovimientosCajas(result)
            ' Returns the Integer from the response Body.
            Return retVal.Body.AddVta_MovimientosCajasResult
        End Function
        
        Private Function OnBeginAddVta_MovimientosCajas(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot order is CveCorte, CveUsuario, Importe, Descripcion, TipoMovimiento. Slot 2
            ' must hold a boxed Double, because AddVta_MovimientosCajasAsync declares Importe as
            ' Double.
            Dim CveCorte As Integer = CType(inValues(0),Integer)
            Dim CveUsuario As Integer = CType(inValues(1),Integer)
            Dim Importe As Double = CType(inValues(2),Double)
            Dim Descripcion As String = CType(inValues(3),String)
            Dim TipoMovimiento As Integer = CType(inValues(4),Integer)
            ' The five converted values go to the private Begin in the same order.
            Return Me.BeginAddVta_MovimientosCajas(CveCorte, CveUsuario, Importe, Descripcion, TipoMovimiento, callback, asyncState)
        End Function
        
        Private Function OnEndAddVta_MovimientosCajas(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed as element 0 of the results array.
            Dim retVal As Integer = Me.EndAddVta_MovimientosCajas(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AddVta_MovimientosCajasCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnAddVta_MovimientosCajasCompleted(ByVal state As Object)
            If (Not (Me.AddVta_MovimientosCajasCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent AddVta_MovimientosCajasCompleted(Me, New AddVta_MovimientosCajasCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Double Importe is boxed into the argument array. Decimal amounts passed here lose
        ''' their exact decimal representation.
        ''' </summary>
        Public Sub AddVta_MovimientosCajasAsync(ByVal CveCorte As Integer, ByVal CveUsuario As Integer, ByVal Importe As Double, ByVal Descripcion As String, ByVal TipoMovimiento As Integer)
            ' Uses Nothing as userState.
            Me.AddVta_MovimientosCajasAsync(CveCorte, CveUsuario, Importe, Descripcion, TipoMovimiento, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: 12.5 is exactly representable as a Double and is sent unchanged, while 19.99 is
        ''' stored as the nearest Double before it is boxed.
        ''' </summary>
        Public Sub AddVta_MovimientosCajasAsync(ByVal CveCorte As Integer, ByVal CveUsuario As Integer, ByVal Importe As Double, ByVal Descripcion As String, ByVal TipoMovimiento As Integer, ByVal userState As Object)
            If (Me.onBeginAddVta_MovimientosCajasDelegate Is Nothing) Then
                Me.onBeginAddVta_MovimientosCajasDelegate = AddressOf Me.OnBeginAddVta_MovimientosCajas
            End If
            If (Me.onEndAddVta_MovimientosCajasDelegate Is Nothing) Then
                Me.onEndAddVta_MovimientosCajasDelegate = AddressOf Me.OnEndAddVta_MovimientosCajas
            End If
            If (Me.onAddVta_MovimientosCajasCompletedDelegate Is Nothing) Then
                Me.onAddVta_MovimientosCajasCompletedDelegate = AddressOf Me.OnAddVta_MovimientosCajasCompleted
            End If
            ' The array order CveCorte, CveUsuario, Importe, Descripcion, TipoMovimiento is the
            ' one OnBeginAddVta_MovimientosCajas reads.
            MyBase.InvokeAsync(Me.onBeginAddVta_MovimientosCajasDelegate, New Object() {CveCorte, CveUsuario, Importe, Descripcion, TipoMovimiento}, Me.onEndAddVta_MovimientosCajasDelegate, Me.onAddVta_MovimientosCajasCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name; forwards the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAddVtaCortes(ByVal request As PV6.WS_PuntoVenta.AddVtaCortesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginAddVtaCortes
            Return MyBase.Channel.BeginAddVtaCortes(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' FechaInicial is a Date and ImporteInicial a Decimal. Both are boxed in AddVtaCortesAsync
        ''' and unboxed again in OnBeginAddVtaCortes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginAddVtaCortes(ByVal FechaInicial As Date, ByVal ImporteInicial As Decimal, ByVal CveUsuario As Integer, ByVal Descripcion As String, ByVal CveEmpresa As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.AddVtaCortesRequest = New PV6.WS_PuntoVenta.AddVtaCortesRequest()
            inValue.Body = New PV6.WS_PuntoVenta.AddVtaCortesRequestBody()
            ' The Date is copied as a Date value. No conversion happens here.
            inValue.Body.FechaInicial = FechaInicial
            ' The Decimal goes into the Body with its exact value, for example 150.50D stays
            ' 150.50.
            inValue.Body.ImporteInicial = ImporteInicial
            inValue.Body.CveUsuario = CveUsuario
            inValue.Body.Descripcion = Descripcion
            inValue.Body.CveEmpresa = CveEmpresa
            ' Reaches the public BeginAddVtaCortes through the interface.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginAddVtaCortes(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndAddVtaCortes shares its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndAddVtaCortes(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVtaCortesResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndAddVtaCortes
            Return MyBase.Channel.EndAddVtaCortes(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndAddVtaCortes(ByVal result As System.IAsyncResult) As Integer
            Dim retVal As PV6.WS_PuntoVenta.AddVtaCortesResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndAddVtaCortes(result)
            ' Returns the Integer from the AddVtaCortes response Body.
            Return retVal.Body.AddVtaCortesResult
        End Function
        
        Private Function OnBeginAddVtaCortes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' inValues(0) must be a boxed Date and inValues(1) a boxed Decimal, in that order,
            ' matching the array built in AddVtaCortesAsync.
            Dim FechaInicial As Date = CType(inValues(0),Date)
            Dim ImporteInicial As Decimal = CType(inValues(1),Decimal)
            Dim CveUsuario As Integer = CType(inValues(2),Integer)
            Dim Descripcion As String = CType(inValues(3),String)
            Dim CveEmpresa As Integer = CType(inValues(4),Integer)
            ' The converted values go to the private Begin in its declared order.
            Return Me.BeginAddVtaCortes(FechaInicial, ImporteInicial, CveUsuario, Descripcion, CveEmpresa, callback, asyncState)
        End Function
        
        Private Function OnEndAddVtaCortes(ByVal result As System.IAsyncResult) As Object()
            ' The Integer is boxed as element 0 of the results array.
            Dim retVal As Integer = Me.EndAddVtaCortes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AddVtaCortesCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnAddVtaCortesCompleted(ByVal state As Object)
            If (Not (Me.AddVtaCortesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent AddVtaCortesCompleted(Me, New AddVtaCortesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Decimal keeps amounts such as 0.10 exact on the client side, unlike the Double Importe
        ''' of AddVta_MovimientosCajasAsync.
        ''' </summary>
        Public Sub AddVtaCortesAsync(ByVal FechaInicial As Date, ByVal ImporteInicial As Decimal, ByVal CveUsuario As Integer, ByVal Descripcion As String, ByVal CveEmpresa As Integer)
            ' Uses Nothing as userState.
            Me.AddVtaCortesAsync(FechaInicial, ImporteInicial, CveUsuario, Descripcion, CveEmpresa, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: AddVtaCortesAsync(Date.Today, 150.50D, 2, "x", 1) boxes the Date at slot 0 and
        ''' 150.50D at slot 1. Both convert back to the same values in OnBeginAddVtaCortes.
        ''' </summary>
        Public Sub AddVtaCortesAsync(ByVal FechaInicial As Date, ByVal ImporteInicial As Decimal, ByVal CveUsuario As Integer, ByVal Descripcion As String, ByVal CveEmpresa As Integer, ByVal userState As Object)
            If (Me.onBeginAddVtaCortesDelegate Is Nothing) Then
                Me.onBeginAddVtaCortesDelegate = AddressOf Me.OnBeginAddVtaCortes
            End If
            If (Me.onEndAddVtaCortesDelegate Is Nothing) Then
                Me.onEndAddVtaCortesDelegate = AddressOf Me.OnEndAddVtaCortes
            End If
            If (Me.onAddVtaCortesCompletedDelegate Is Nothing) Then
                Me.onAddVtaCortesCompletedDelegate = AddressOf Me.OnAddVtaCortesCompleted
            End If
            ' Slots 0 and 1 must stay Date and Decimal in that order for the conversions in
            ' OnBeginAddVtaCortes.
            MyBase.InvokeAsync(Me.onBeginAddVtaCortesDelegate, New Object() {FechaInicial, ImporteInicial, CveUsuario, Descripcion, CveEmpresa}, Me.onEndAddVtaCortesDelegate, Me.onAddVtaCortesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This Begin takes CveCorte and CveEmpresa directly, because the contract method for this
        ''' operation has no request wrapper. The values go straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFinalizadoVtaCortes(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginUpdateFinalizadoVtaCortes
            ' The two Integers are forwarded unchanged.
            Return MyBase.Channel.BeginUpdateFinalizadoVtaCortes(CveCorte, CveEmpresa, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This End method is public under its plain name because no private
        ''' EndUpdateFinalizadoVtaCortes exists to clash with it. The wrapped operations need a
        ''' prefixed public name for the same member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUpdateFinalizadoVtaCortes(ByVal result As System.IAsyncResult) As Boolean Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndUpdateFinalizadoVtaCortes
            ' Returns the Boolean straight from the channel; there is no Body to unwrap.
            Return MyBase.Channel.EndUpdateFinalizadoVtaCortes(result)
        End Function
        
        ''' <summary>
        ''' This calls the interface member through a cast, with no private helper in between,
        ''' because the public Begin already takes the plain arguments. inValues(0) and inValues(1)
        ''' must keep the order of the array built in UpdateFinalizadoVtaCortesAsync.
        ''' </summary>
        Private Function OnBeginUpdateFinalizadoVtaCortes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim CveCorte As Integer = CType(inValues(0),Integer)
            Dim CveEmpresa As Integer = CType(inValues(1),Integer)
            ' No private overload shares this name, so the cast only makes the interface call
            ' explicit. It still reaches the public Begin above.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginUpdateFinalizadoVtaCortes(CveCorte, CveEmpresa, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed as the only element of the results array.
        ''' OnUpdateFinalizadoVtaCortesCompleted hands that array on unchanged as e.Results.
        ''' </summary>
        Private Function OnEndUpdateFinalizadoVtaCortes(ByVal result As System.IAsyncResult) As Object()
            ' The interface call reaches the public End above, which returns the Boolean from the
            ' channel.
            Dim retVal As Boolean = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndUpdateFinalizadoVtaCortes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UpdateFinalizadoVtaCortesCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnUpdateFinalizadoVtaCortesCompleted(ByVal state As Object)
            If (Not (Me.UpdateFinalizadoVtaCortesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateFinalizadoVtaCortesCompleted(Me, New UpdateFinalizadoVtaCortesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are forwarded as plain Integers. No request wrapper is built for this
        ''' operation.
        ''' </summary>
        Public Sub UpdateFinalizadoVtaCortesAsync(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer)
            ' Uses Nothing as userState.
            Me.UpdateFinalizadoVtaCortesAsync(CveCorte, CveEmpresa, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: UpdateFinalizadoVtaCortesAsync(9, 1) puts 9 at slot 0 and 1 at slot 1, and both
        ''' are sent as two separate arguments.
        ''' </summary>
        Public Sub UpdateFinalizadoVtaCortesAsync(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer, ByVal userState As Object)
            If (Me.onBeginUpdateFinalizadoVtaCortesDelegate Is Nothing) Then
                Me.onBeginUpdateFinalizadoVtaCortesDelegate = AddressOf Me.OnBeginUpdateFinalizadoVtaCortes
            End If
            If (Me.onEndUpdateFinalizadoVtaCortesDelegate Is Nothing) Then
                Me.onEndUpdateFinalizadoVtaCortesDelegate = AddressOf Me.OnEndUpdateFinalizadoVtaCortes
            End If
            If (Me.onUpdateFinalizadoVtaCortesCompletedDelegate Is Nothing) Then
                Me.onUpdateFinalizadoVtaCortesCompletedDelegate = AddressOf Me.OnUpdateFinalizadoVtaCortesCompleted
            End If
            ' The array built here is read back in OnBeginUpdateFinalizadoVtaCortes.
            MyBase.InvokeAsync(Me.onBeginUpdateFinalizadoVtaCortesDelegate, New Object() {CveCorte, CveEmpresa}, Me.onEndUpdateFinalizadoVtaCortesDelegate, Me.onUpdateFinalizadoVtaCortesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Public under the plain name; forwards the wrapper unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetVentasPagoGet(ByVal request As PV6.WS_PuntoVenta.GetVentasPagoGetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetVentasPagoGet
            Return MyBase.Channel.BeginGetVentasPagoGet(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' CveCorte and CveEmpresa are copied into the request Body unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function BeginGetVentasPagoGet(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As PV6.WS_PuntoVenta.GetVentasPagoGetRequest = New PV6.WS_PuntoVenta.GetVentasPagoGetRequest()
            inValue.Body = New PV6.WS_PuntoVenta.GetVentasPagoGetRequestBody()
            inValue.Body.CveCorte = CveCorte
            inValue.Body.CveEmpresa = CveEmpresa
            ' Reaches the public BeginGetVentasPagoGet through the interface.
            Return CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).BeginGetVentasPagoGet(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Prefixed because the private EndGetVentasPagoGet shares its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WS_PuntoVenta_WS_PuntoVentaSoap_EndGetVentasPagoGet(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVentasPagoGetResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetVentasPagoGet
            Return MyBase.Channel.EndGetVentasPagoGet(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Private Function EndGetVentasPagoGet(ByVal result As System.IAsyncResult) As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaVentasPagoWS)
            Dim retVal As PV6.WS_PuntoVenta.GetVentasPagoGetResponse = CType(Me,PV6.WS_PuntoVenta.WS_PuntoVentaSoap).EndGetVentasPagoGet(result)
            ' Returns the ObservableCollection of ClsVtaVentasPagoWS from the Body as it is.
            Return retVal.Body.GetVentasPagoGetResult
        End Function
        
        Private Function OnBeginGetVentasPagoGet(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot 0 is CveCorte and slot 1 is CveEmpresa, the same order as in
            ' GetVentasPagoGetAsync.
            Dim CveCorte As Integer = CType(inValues(0),Integer)
            Dim CveEmpresa As Integer = CType(inValues(1),Integer)
            ' Both converted Integers go to the private Begin, which builds the request.
            Return Me.BeginGetVentasPagoGet(CveCorte, CveEmpresa, callback, asyncState)
        End Function
        
        Private Function OnEndGetVentasPagoGet(ByVal result As System.IAsyncResult) As Object()
            ' The collection becomes element 0 of the results array.
            Dim retVal As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaVentasPagoWS) = Me.EndGetVentasPagoGet(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetVentasPagoGetCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnGetVentasPagoGetCompleted(ByVal state As Object)
            If (Not (Me.GetVentasPagoGetCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetVentasPagoGetCompleted(Me, New GetVentasPagoGetCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Sub GetVentasPagoGetAsync(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer)
            Me.GetVentasPagoGetAsync(CveCorte, CveEmpresa, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: GetVentasPagoGetAsync(9, 1, tag) sends CveCorte 9 and CveEmpresa 1, and tag
        ''' comes back as e.UserState.
        ''' </summary>
        Public Sub GetVentasPagoGetAsync(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer, ByVal userState As Object)
            If (Me.onBeginGetVentasPagoGetDelegate Is Nothing) Then
                Me.onBeginGetVentasPagoGetDelegate = AddressOf Me.OnBeginGetVentasPagoGet
            End If
            If (Me.onEndGetVentasPagoGetDelegate Is Nothing) Then
                Me.onEndGetVentasPagoGetDelegate = AddressOf Me.OnEndGetVentasPagoGet
            End If
            If (Me.onGetVentasPagoGetCompletedDelegate Is Nothing) Then
                Me.onGetVentasPagoGetCompletedDelegate = AddressOf Me.OnGetVentasPagoGetCompleted
            End If
            ' Each call builds its own two-slot array.
            MyBase.InvokeAsync(Me.onBeginGetVentasPagoGetDelegate, New Object() {CveCorte, CveEmpresa}, Me.onEndGetVentasPagoGetDelegate, Me.onGetVentasPagoGetCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Open goes through ICommunicationObject, so the same InvokeAsync path can raise
        ''' OpenCompleted. inValues is unused.
        ''' </summary>
        Private Function OnBeginOpen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState pass through, so InvokeAsync finishes the open on the same
            ' path as a service call.
            Return CType(Me,System.ServiceModel.ICommunicationObject).BeginOpen(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndOpen throws if opening failed, and that exception reaches OpenCompleted as e.Error.
        ''' Returning Nothing is fine because OnOpenCompleted never reads e.Results.
        ''' </summary>
        Private Function OnEndOpen(ByVal result As System.IAsyncResult) As Object()
            ' InvokeAsync calls this from its completion callback once the open has finished.
            CType(Me,System.ServiceModel.ICommunicationObject).EndOpen(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises OpenCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnOpenCompleted(ByVal state As Object)
            If (Not (Me.OpenCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                ' Only Error, Cancelled and UserState are passed on, because Open produces no
                ' result.
                RaiseEvent OpenCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Sub OpenAsync()
            Me.OpenAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned as e.UserState in OpenCompleted.
        ''' </summary>
        Public Sub OpenAsync(ByVal userState As Object)
            ' The three open delegates are created on first use, like the operation delegates.
            If (Me.onBeginOpenDelegate Is Nothing) Then
                Me.onBeginOpenDelegate = AddressOf Me.OnBeginOpen
            End If
            If (Me.onEndOpenDelegate Is Nothing) Then
                Me.onEndOpenDelegate = AddressOf Me.OnEndOpen
            End If
            If (Me.onOpenCompletedDelegate Is Nothing) Then
                Me.onOpenCompletedDelegate = AddressOf Me.OnOpenCompleted
            End If
            ' Nothing is passed as inValues because opening takes no arguments.
            MyBase.InvokeAsync(Me.onBeginOpenDelegate, Nothing, Me.onEndOpenDelegate, Me.onOpenCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Close reuses the InvokeAsync path through ICommunicationObject, so closing completes
        ''' asynchronously and is reported by CloseCompleted.
        ''' </summary>
        Private Function OnBeginClose(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState pass through so the close completes through InvokeAsync.
            Return CType(Me,System.ServiceModel.ICommunicationObject).BeginClose(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndClose throws if closing failed, and that exception arrives as e.Error in
        ''' CloseCompleted. No result is returned.
        ''' </summary>
        Private Function OnEndClose(ByVal result As System.IAsyncResult) As Object()
            ' InvokeAsync calls this from its completion callback once the close has finished.
            CType(Me,System.ServiceModel.ICommunicationObject).EndClose(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises CloseCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnCloseCompleted(ByVal state As Object)
            If (Not (Me.CloseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).InvokeAsyncCompletedEventArgs)
                RaiseEvent CloseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState.
        ''' </summary>
        Public Sub CloseAsync()
            Me.CloseAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned as e.UserState in CloseCompleted.
        ''' </summary>
        Public Sub CloseAsync(ByVal userState As Object)
            ' The three close delegates are created on first use, like the open delegates.
            If (Me.onBeginCloseDelegate Is Nothing) Then
                Me.onBeginCloseDelegate = AddressOf Me.OnBeginClose
            End If
            If (Me.onEndCloseDelegate Is Nothing) Then
                Me.onEndCloseDelegate = AddressOf Me.OnEndClose
            End If
            If (Me.onCloseCompletedDelegate Is Nothing) Then
                Me.onCloseCompletedDelegate = AddressOf Me.OnCloseCompleted
            End If
            ' Nothing is passed as inValues because closing takes no arguments.
            MyBase.InvokeAsync(Me.onBeginCloseDelegate, Nothing, Me.onEndCloseDelegate, Me.onCloseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Every channel the base class creates is an instance of the nested class below. That
        ''' class forwards each contract call to ChannelBase by operation name.
        ''' </summary>
        Protected Overrides Function CreateChannel() As PV6.WS_PuntoVenta.WS_PuntoVentaSoap
            ' Passing Me ties the new channel to this client, so its BeginInvoke and EndInvoke run
            ' over this client's inner channel.
            Return New WS_PuntoVentaSoapClientChannel(Me)
        End Function
        
        ''' <summary>
        ''' This nested class implements the contract by passing each call to ChannelBase
        ''' BeginInvoke and EndInvoke under the operation's name.
        ''' </summary>
        Private Class WS_PuntoVentaSoapClientChannel
            Inherits System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap).ChannelBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap)
            Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap
            
            ''' <summary>
            ''' The channel is bound to the client that created it.
            ''' </summary>
            Public Sub New(ByVal client As System.ServiceModel.ClientBase(Of PV6.WS_PuntoVenta.WS_PuntoVentaSoap))
                ' ChannelBase needs the owning client in order to send and receive through that
                ' client's channel.
                MyBase.New(client)
            End Sub
            
            Public Function BeginHelloWorld(ByVal request As PV6.WS_PuntoVenta.HelloWorldRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginHelloWorld
                ' Upper bound 0 gives one slot, which holds the whole request wrapper as the
                ' single argument.
                Dim _args(0) As Object
                _args(0) = request
                ' The operation name string must match the contract's operation name exactly. A
                ' mismatch is only found at run time, not at compile time.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("HelloWorld", _args, callback, asyncState)
                ' The IAsyncResult goes back to the caller, who must pass it to EndHelloWorld.
                Return _result
            End Function
            
            Public Function EndHelloWorld(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.HelloWorldResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndHelloWorld
                ' Upper bound -1 declares an empty array, because this operation returns no out or
                ' ByRef values.
                Dim _args(-1) As Object
                ' CType throws InvalidCastException if EndInvoke returns anything other than the
                ' expected response type.
                Dim _result As PV6.WS_PuntoVenta.HelloWorldResponse = CType(MyBase.EndInvoke("HelloWorld", _args, result),PV6.WS_PuntoVenta.HelloWorldResponse)
                ' The typed response goes back to the client's public End member.
                Return _result
            End Function
            
            Public Function BeginGetProductosServicios(ByVal request As PV6.WS_PuntoVenta.GetProductosServiciosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetProductosServicios
                Dim _args(0) As Object
                _args(0) = request
                ' The name must stay identical to the GetProductosServicios operation in the
                ' contract.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetProductosServicios", _args, callback, asyncState)
                ' The IAsyncResult is passed back unchanged.
                Return _result
            End Function
            
            Public Function EndGetProductosServicios(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetProductosServiciosResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetProductosServicios
                Dim _args(-1) As Object
                ' The empty array matches an operation with no out or ByRef values, as for
                ' HelloWorld.
                Dim _result As PV6.WS_PuntoVenta.GetProductosServiciosResponse = CType(MyBase.EndInvoke("GetProductosServicios", _args, result),PV6.WS_PuntoVenta.GetProductosServiciosResponse)
                Return _result
            End Function
            
            Public Function BeginGetUsuariosDetalle(ByVal request As PV6.WS_PuntoVenta.GetUsuariosDetalleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetUsuariosDetalle
                Dim _args(0) As Object
                _args(0) = request
                ' The GetUsuariosDetalleRequest in slot 0 is the only argument of the call.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetUsuariosDetalle", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndGetUsuariosDetalle(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetUsuariosDetalleResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetUsuariosDetalle
                Dim _args(-1) As Object
                ' EndInvoke must get the same operation name used in BeginGetUsuariosDetalle,
                ' because it finds the operation by that name.
                Dim _result As PV6.WS_PuntoVenta.GetUsuariosDetalleResponse = CType(MyBase.EndInvoke("GetUsuariosDetalle", _args, result),PV6.WS_PuntoVenta.GetUsuariosDetalleResponse)
                Return _result
            End Function
            
            Public Function BeginGetUsuariosRolesProcesos(ByVal request As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetUsuariosRolesProcesos
                Dim _args(0) As Object
                _args(0) = request
                ' The single argument is the wrapper carrying Usuario, Contraseña and CveProceso
                ' in its Body.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetUsuariosRolesProcesos", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndGetUsuariosRolesProcesos(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetUsuariosRolesProcesos
                Dim _args(-1) As Object
                ' The response wrapper is cast back to its typed form before being returned.
                Dim _result As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosResponse = CType(MyBase.EndInvoke("GetUsuariosRolesProcesos", _args, result),PV6.WS_PuntoVenta.GetUsuariosRolesProcesosResponse)
                Return _result
            End Function
            
            Public Function BeginGetMetodosPagos(ByVal request As PV6.WS_PuntoVenta.GetMetodosPagosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetMetodosPagos
                Dim _args(0) As Object
                _args(0) = request
                ' The request sent here has the empty Body built by the client.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetMetodosPagos", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndGetMetodosPagos(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetMetodosPagosResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetMetodosPagos
                Dim _args(-1) As Object
                ' The cast yields the GetMetodosPagosResponse whose Body holds the collection.
                Dim _result As PV6.WS_PuntoVenta.GetMetodosPagosResponse = CType(MyBase.EndInvoke("GetMetodosPagos", _args, result),PV6.WS_PuntoVenta.GetMetodosPagosResponse)
                Return _result
            End Function
            
            Public Function BeginAddVenta(ByVal request As PV6.WS_PuntoVenta.AddVentaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginAddVenta
                Dim _args(0) As Object
                _args(0) = request
                ' The single argument is the AddVentaRequest wrapping the ClsVentaWS.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("AddVenta", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndAddVenta(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVentaResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndAddVenta
                Dim _args(-1) As Object
                ' The response wrapper holds the Boolean that the private EndAddVenta takes out of
                ' its Body.
                Dim _result As PV6.WS_PuntoVenta.AddVentaResponse = CType(MyBase.EndInvoke("AddVenta", _args, result),PV6.WS_PuntoVenta.AddVentaResponse)
                Return _result
            End Function
            
            Public Function BeginGetVtaCortes(ByVal request As PV6.WS_PuntoVenta.GetVtaCortesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetVtaCortes
                Dim _args(0) As Object
                _args(0) = request
                ' The request carries FechaI and FechaF as the Strings the caller passed.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetVtaCortes", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndGetVtaCortes(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVtaCortesResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetVtaCortes
                Dim _args(-1) As Object
                ' The cast yields the GetVtaCortesResponse that holds the collection of cuts.
                Dim _result As PV6.WS_PuntoVenta.GetVtaCortesResponse = CType(MyBase.EndInvoke("GetVtaCortes", _args, result),PV6.WS_PuntoVenta.GetVtaCortesResponse)
                Return _result
            End Function
            
            Public Function BeginGetVta_MovimientosCajas(ByVal request As PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetVta_MovimientosCajas
                Dim _args(0) As Object
                _args(0) = request
                ' The operation name here includes the underscore and must match the contract's
                ' operation name exactly.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetVta_MovimientosCajas", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndGetVta_MovimientosCajas(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetVta_MovimientosCajas
                Dim _args(-1) As Object
                ' The cast yields the typed GetVta_MovimientosCajasResponse.
                Dim _result As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponse = CType(MyBase.EndInvoke("GetVta_MovimientosCajas", _args, result),PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponse)
                Return _result
            End Function
            
            Public Function BeginAddVta_MovimientosCajas(ByVal request As PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginAddVta_MovimientosCajas
                Dim _args(0) As Object
                _args(0) = request
                ' The request in slot 0 carries the Double Importe set by the client.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("AddVta_MovimientosCajas", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndAddVta_MovimientosCajas(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndAddVta_MovimientosCajas
                Dim _args(-1) As Object
                ' The cast yields the typed AddVta_MovimientosCajasResponse, whose Body holds an
                ' Integer.
                Dim _result As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponse = CType(MyBase.EndInvoke("AddVta_MovimientosCajas", _args, result),PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponse)
                Return _result
            End Function
            
            Public Function BeginAddVtaCortes(ByVal request As PV6.WS_PuntoVenta.AddVtaCortesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginAddVtaCortes
                Dim _args(0) As Object
                _args(0) = request
                ' The request in slot 0 carries the Date and the Decimal set by the client.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("AddVtaCortes", _args, callback, asyncState)
                Return _result
            End Function
            
            Public Function EndAddVtaCortes(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVtaCortesResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndAddVtaCortes
                Dim _args(-1) As Object
                ' The cast yields the typed AddVtaCortesResponse, whose Body holds an Integer.
                Dim _result As PV6.WS_PuntoVenta.AddVtaCortesResponse = CType(MyBase.EndInvoke("AddVtaCortes", _args, result),PV6.WS_PuntoVenta.AddVtaCortesResponse)
                Return _result
            End Function
            
            Public Function BeginUpdateFinalizadoVtaCortes(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginUpdateFinalizadoVtaCortes
                ' The array has upper bound 1, so two slots: slot 0 holds CveCorte and slot 1
                ' holds CveEmpresa. The slot order is the order the parameters are sent in.
                ' Swapping them sends the wrong values, and no error is raised.
                Dim _args(1) As Object
                ' Boxing the Integer lets it sit in the Object array.
                _args(0) = CveCorte
                _args(1) = CveEmpresa
                ' The two Integers are passed as separate arguments, matching the unwrapped shape
                ' of this operation.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("UpdateFinalizadoVtaCortes", _args, callback, asyncState)
                Return _result
            End Function
            
            ''' <summary>
            ''' Unlike the other operations, this result comes back as a bare Boolean, not inside a
            ''' response Body. If EndInvoke yields Nothing, CType to Boolean turns it into False, so
            ''' callers cannot tell an empty result from a negative answer.
            ''' </summary>
            Public Function EndUpdateFinalizadoVtaCortes(ByVal result As System.IAsyncResult) As Boolean Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndUpdateFinalizadoVtaCortes
                Dim _args(-1) As Object
                ' CType unboxes the Object that EndInvoke returns. Any value that is not a Boolean
                ' raises InvalidCastException from this End call instead of producing a result.
                Dim _result As Boolean = CType(MyBase.EndInvoke("UpdateFinalizadoVtaCortes", _args, result),Boolean)
                ' The converted Boolean is returned without further wrapping.
                Return _result
            End Function
            
            Public Function BeginGetVentasPagoGet(ByVal request As PV6.WS_PuntoVenta.GetVentasPagoGetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.BeginGetVentasPagoGet
                Dim _args(0) As Object
                _args(0) = request
                ' The name must stay identical to the GetVentasPagoGet operation in the contract.
                Dim _result As System.IAsyncResult = MyBase.BeginInvoke("GetVentasPagoGet", _args, callback, asyncState)
                ' The IAsyncResult goes back to the caller for the matching End.
                Return _result
            End Function
            
            Public Function EndGetVentasPagoGet(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVentasPagoGetResponse Implements PV6.WS_PuntoVenta.WS_PuntoVentaSoap.EndGetVentasPagoGet
                Dim _args(-1) As Object
                ' The cast yields the typed GetVentasPagoGetResponse whose Body holds the
                ' collection.
                Dim _result As PV6.WS_PuntoVenta.GetVentasPagoGetResponse = CType(MyBase.EndInvoke("GetVentasPagoGet", _args, result),PV6.WS_PuntoVenta.GetVentasPagoGetResponse)
                Return _result
            End Function
        End Class
    End Class
End Namespace
