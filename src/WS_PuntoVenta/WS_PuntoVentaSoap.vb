' Declares the asynchronous client contract for a SOAP point-of-sale service, with one Begin/End
' pair for each remote operation in the .NET asynchronous programming model. A caller passes a
' Begin method a request message, an optional AsyncCallback and a state object, and gets back an
' IAsyncResult. It later hands that same IAsyncResult to the matching End method to get the reply,
' or the exception the call raised. Each Begin method carries the SOAP Action string that routes
' the call, and its End method is paired with it by name, so it needs no attribute. Every
' operation but one wraps its input and output in its own request and response message types.
Option Strict On
Option Explicit On


Namespace WS_PuntoVenta
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in the application
    ''' configuration must use to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="WS_PuntoVenta.WS_PuntoVentaSoap")>  _
    Public Interface WS_PuntoVentaSoap
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action header, so the response is matched to
        ''' the outstanding call instead of being checked against a fixed action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/HelloWorld", ReplyAction:="*")>  _
        Function BeginHelloWorld(ByVal request As PV6.WS_PuntoVenta.HelloWorldRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginHelloWorld, and calling it before the
        ''' reply has arrived blocks until the call completes.
        ''' </summary>
        Function EndHelloWorld(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.HelloWorldResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetProductosServicios", ReplyAction:="*")>  _
        Function BeginGetProductosServicios(ByVal request As PV6.WS_PuntoVenta.GetProductosServiciosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' BeginGetProductosServicios returns without waiting for the reply, and the callback, if
        ''' one is given, runs on completion and is the usual place to call this method.
        ''' </summary>
        Function EndGetProductosServicios(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetProductosServiciosResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetUsuariosDetalle", ReplyAction:="*")>  _
        Function BeginGetUsuariosDetalle(ByVal request As PV6.WS_PuntoVenta.GetUsuariosDetalleRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetUsuariosDetalle(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetUsuariosDetalleResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetUsuariosRolesProcesos", ReplyAction:="*")>  _
        Function BeginGetUsuariosRolesProcesos(ByVal request As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetUsuariosRolesProcesos(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetUsuariosRolesProcesosResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetMetodosPagos", ReplyAction:="*")>  _
        Function BeginGetMetodosPagos(ByVal request As PV6.WS_PuntoVenta.GetMetodosPagosRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetMetodosPagos(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetMetodosPagosResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddVenta", ReplyAction:="*")>  _
        Function BeginAddVenta(ByVal request As PV6.WS_PuntoVenta.AddVentaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAddVenta(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVentaResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVtaCortes", ReplyAction:="*")>  _
        Function BeginGetVtaCortes(ByVal request As PV6.WS_PuntoVenta.GetVtaCortesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetVtaCortes(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVtaCortesResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVta_MovimientosCajas", ReplyAction:="*")>  _
        Function BeginGetVta_MovimientosCajas(ByVal request As PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetVta_MovimientosCajas(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddVta_MovimientosCajas", ReplyAction:="*")>  _
        Function BeginAddVta_MovimientosCajas(ByVal request As PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAddVta_MovimientosCajas(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/AddVtaCortes", ReplyAction:="*")>  _
        Function BeginAddVtaCortes(ByVal request As PV6.WS_PuntoVenta.AddVtaCortesRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAddVtaCortes(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.AddVtaCortesResponse
        
        ''' <summary>
        ''' Unlike the other operations, this one takes its two integers directly instead of a
        ''' request message, and they are serialized under the parameter names CveCorte and
        ''' CveEmpresa, so renaming them changes what is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/UpdateFinalizadoVtaCortes", ReplyAction:="*")>  _
        Function BeginUpdateFinalizadoVtaCortes(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Yields the raw Boolean from the reply rather than a response wrapper, and a failure of
        ''' the remote call is raised here rather than in the Begin method.
        ''' </summary>
        Function EndUpdateFinalizadoVtaCortes(ByVal result As System.IAsyncResult) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/GetVentasPagoGet", ReplyAction:="*")>  _
        Function BeginGetVentasPagoGet(ByVal request As PV6.WS_PuntoVenta.GetVentasPagoGetRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Each End method returns its own response type, so an IAsyncResult from a different
        ''' operation's Begin call cannot be passed here.
        ''' </summary>
        Function EndGetVentasPagoGet(ByVal result As System.IAsyncResult) As PV6.WS_PuntoVenta.GetVentasPagoGetResponse
        
    End Interface
    
End Namespace
