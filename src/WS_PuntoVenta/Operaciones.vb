' Defines the SOAP message types for the point-of-sale web service's operations, plus the argument
' objects handed to handlers when an asynchronous call finishes. Each operation with messages here
' uses an outer request or response type, which fixes the name and namespace of the single body
' element, and an inner body type whose fields become that element's children in a fixed order.
' Outgoing data goes from the caller into a RequestBody, is wrapped in its Request, and is
' serialized. Incoming XML fills a ResponseBody whose one Result field carries the answer, which
' the asynchronous path delivers through a CompletedEventArgs Result property. Names, namespaces
' and Order values together form the wire contract with the service, so none can change on this
' side alone.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Windows

Namespace WS_PuntoVenta
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class HelloWorldRequest
        
        ''' <summary>
        ''' IsWrapped false on the class means WCF adds no wrapper element of its own, so this
        ''' member alone becomes the body element, named HelloWorld in the given namespace. Changing
        ''' Name or Namespace changes the XML the service receives, and the service then no longer
        ''' sees the operation it expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorld", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As HelloWorldRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until a caller assigns it, so code that uses this constructor has to
        ''' fill Body before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed object itself, with no copy and no check for Nothing, so changes made
        ''' to that body object before sending are what gets serialized.
        ''' </summary>
        Public Sub New(ByVal Body As HelloWorldRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class HelloWorldRequestBody
        
        ''' <summary>
        ''' HelloWorldRequestBody declares no data members, so the HelloWorld element goes out with
        ''' no children and the operation takes no input values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class HelloWorldResponse
        
        ''' <summary>
        ''' The incoming body element must carry exactly this name and namespace to be read into
        ''' Body. Request and response element names differ only by the Response suffix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorldResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As HelloWorldResponseBody
        
        ''' <summary>
        ''' Used when the response is read from XML, where Body is filled from the incoming element
        ''' rather than passed in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As HelloWorldResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class HelloWorldResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue false drops the element when the string is Nothing instead of writing a
        ''' nil element. In the other direction, an absent element leaves the field Nothing, so
        ''' readers of HelloWorldResult must allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public HelloWorldResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single result field, so a response can be built directly from a string without
        ''' going through XML.
        ''' </summary>
        Public Sub New(ByVal HelloWorldResult As String)
            MyBase.New
            Me.HelloWorldResult = HelloWorldResult
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetProductosServiciosRequest
        
        ''' <summary>
        ''' Wraps the product-and-service lookup input under the element GetProductosServicios. As
        ''' with every message type here, IsWrapped false leaves this member as the only body
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProductosServicios", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetProductosServiciosRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetProductosServiciosRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetProductosServiciosRequestBody
        
        ''' <summary>
        ''' Order sets where each member appears in the XML: 0 first, then 1, and so on. Integer
        ''' members carry no EmitDefaultValue setting, so a value of 0 is still written out and the
        ''' service always receives the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public CvePS As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public CveClasificacion As Integer
        
        ''' <summary>
        ''' Codigo and PS are the only optional members of this body. Either one left as Nothing is
        ''' omitted from the XML entirely, while an assigned string, even an empty one, is sent as
        ''' an element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Codigo As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public PS As String
        
        ''' <summary>
        ''' CveEmpresa and CveSucursal follow the two strings at Order 4 and 5. Reordering the
        ''' declarations in source does not move them on the wire, because only the Order values
        ''' decide placement.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public CveEmpresa As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public CveSucursal As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the wire order 0 to 5. CvePS and CveClasificacion are both
        ''' Integer, as are CveEmpresa and CveSucursal, and Codigo and PS are both String, so
        ''' swapped arguments compile without complaint and send wrong values.
        ''' </summary>
        Public Sub New(ByVal CvePS As Integer, ByVal CveClasificacion As Integer, ByVal Codigo As String, ByVal PS As String, ByVal CveEmpresa As Integer, ByVal CveSucursal As Integer)
            MyBase.New
            Me.CvePS = CvePS
            Me.CveClasificacion = CveClasificacion
            Me.Codigo = Codigo
            Me.PS = PS
            Me.CveEmpresa = CveEmpresa
            Me.CveSucursal = CveSucursal
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetProductosServiciosResponse
        
        ''' <summary>
        ''' Names the response element GetProductosServiciosResponse. Its Body type holds the list
        ''' that comes back from the lookup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProductosServiciosResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetProductosServiciosResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetProductosServiciosResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetProductosServiciosResponseBody
        
        ''' <summary>
        ''' The result arrives as an ObservableCollection of ClsProductosServiciosWS. If the service
        ''' omits the element, the field stays Nothing rather than becoming an empty collection, so
        ''' callers have to test for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetProductosServiciosResult As System.Collections.ObjectModel.ObservableCollection(Of ClsProductosServiciosWS)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed collection reference as is; later additions or removals on that
        ''' collection are visible through this field.
        ''' </summary>
        Public Sub New(ByVal GetProductosServiciosResult As System.Collections.ObjectModel.ObservableCollection(Of ClsProductosServiciosWS))
            MyBase.New
            Me.GetProductosServiciosResult = GetProductosServiciosResult
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosDetalleRequest
        
        ''' <summary>
        ''' Wraps the user-detail request under the element GetUsuariosDetalle.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUsuariosDetalle", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetUsuariosDetalleRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetUsuariosDetalleRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosDetalleRequestBody
        
        ''' <summary>
        ''' The only input to the user-detail lookup. Because it has no EmitDefaultValue setting, a
        ''' CveUsuario of 0 is sent rather than left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public CveUsuario As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a request body be built from a user key in one step.
        ''' </summary>
        Public Sub New(ByVal CveUsuario As Integer)
            MyBase.New
            Me.CveUsuario = CveUsuario
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosDetalleResponse
        
        ''' <summary>
        ''' Names the response element GetUsuariosDetalleResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUsuariosDetalleResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetUsuariosDetalleResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetUsuariosDetalleResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosDetalleResponseBody
        
        ''' <summary>
        ''' Holds a single UsuarioWS object rather than a collection. An omitted element leaves it
        ''' Nothing, which callers must tell apart from a filled object before reading its members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetUsuariosDetalleResult As UsuarioWS
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUsuariosDetalleResult As UsuarioWS)
            MyBase.New
            Me.GetUsuariosDetalleResult = GetUsuariosDetalleResult
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosRolesProcesosRequest
        
        ''' <summary>
        ''' Wraps the roles-and-processes request under the element GetUsuariosRolesProcesos.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUsuariosRolesProcesos", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetUsuariosRolesProcesosRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetUsuariosRolesProcesosRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosRolesProcesosRequestBody
        
        ''' <summary>
        ''' Usuario and Contraseña are written as plain string elements like every other string
        ''' member here. Either one left as Nothing is dropped from the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Usuario As String
        
        ''' <summary>
        ''' The element name is taken from the field name, so the XML element is literally
        ''' Contraseña, including the ñ. Renaming the field to plain ASCII would change the element
        ''' the service reads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Contraseña As String
        
        ''' <summary>
        ''' Comes last at Order 2 and is always written, even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public CveProceso As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters run user, password, process key, matching the wire order. The two String
        ''' arguments can be swapped without any compile error.
        ''' </summary>
        Public Sub New(ByVal Usuario As String, ByVal Contraseña As String, ByVal CveProceso As Integer)
            MyBase.New
            Me.Usuario = Usuario
            Me.Contraseña = Contraseña
            Me.CveProceso = CveProceso
        End Sub
    End Class
    
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosRolesProcesosResponse
        
        ''' <summary>
        ''' Names the response element GetUsuariosRolesProcesosResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUsuariosRolesProcesosResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetUsuariosRolesProcesosResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetUsuariosRolesProcesosResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetUsuariosRolesProcesosResponseBody
        
        ''' <summary>
        ''' An Integer result with no EmitDefaultValue setting. If the element is missing on
        ''' receipt, the field keeps its default of 0, which looks the same as a service that really
        ''' answered 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public GetUsuariosRolesProcesosResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the integer result directly, without going through XML.
        ''' </summary>
        Public Sub New(ByVal GetUsuariosRolesProcesosResult As Integer)
            MyBase.New
            Me.GetUsuariosRolesProcesosResult = GetUsuariosRolesProcesosResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMetodosPagosRequest
        
        ''' <summary>
        ''' Wraps the payment-methods request under the element GetMetodosPagos. The attributes are
        ''' listed in a different order from the earlier classes, but attribute order has no effect
        ''' on behaviour.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMetodosPagos", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetMetodosPagosRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMetodosPagosRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class GetMetodosPagosRequestBody
        
        ''' <summary>
        ''' GetMetodosPagosRequestBody has no data members, so the request element is sent empty and
        ''' the operation takes no parameters.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the payment-methods list. IsWrapped false again makes Body the sole
    ''' body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetMetodosPagosResponse
        
        ''' <summary>
        ''' Refers to the body type through the PV6.WS_PuntoVenta path. The element must be named
        ''' GetMetodosPagosResponse in this namespace to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMetodosPagosResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetMetodosPagosResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetMetodosPagosResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the payment-methods list as its only data member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetMetodosPagosResponseBody
        
        ''' <summary>
        ''' A collection of ClsMetodosPagoWS that stays Nothing when the service sends no element,
        ''' so an empty list and an omitted list look different to callers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetMetodosPagosResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMetodosPagoWS)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed collection by reference.
        ''' </summary>
        Public Sub New(ByVal GetMetodosPagosResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMetodosPagoWS))
            MyBase.New
            Me.GetMetodosPagosResult = GetMetodosPagosResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for recording a sale, sent as the element AddVenta.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddVentaRequest
        
        ''' <summary>
        ''' Holds the whole sale payload; the serialized body is built from whatever
        ''' AddVentaRequestBody this points at when the call is made.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVenta", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.AddVentaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.AddVentaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The body carries one complex object rather than separate scalar fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddVentaRequestBody
        
        ''' <summary>
        ''' The entire sale travels as one ClsVentaWS object. If Parametros is Nothing,
        ''' EmitDefaultValue false leaves the element out, and the service receives an AddVenta
        ''' element with no sale inside.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Parametros As PV6.WS_PuntoVenta.ClsVentaWS
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the sale object by reference, so edits to it before sending are included.
        ''' </summary>
        Public Sub New(ByVal Parametros As PV6.WS_PuntoVenta.ClsVentaWS)
            MyBase.New
            Me.Parametros = Parametros
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for recording a sale.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddVentaResponse
        
        ''' <summary>
        ''' The incoming element must be named AddVentaResponse in this namespace to be read into
        ''' Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVentaResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.AddVentaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.AddVentaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the yes-or-no outcome of recording a sale.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddVentaResponseBody
        
        ''' <summary>
        ''' A Boolean result that is always written when sent. A missing element on receipt leaves
        ''' False, the same value as a negative answer from the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public AddVentaResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddVentaResult As Boolean)
            MyBase.New
            Me.AddVentaResult = AddVentaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listing cash-register cuts (cortes), sent as GetVtaCortes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetVtaCortesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVtaCortes", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetVtaCortesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetVtaCortesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the filter values for the cuts listing, in the wire order given by the Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetVtaCortesRequestBody
        
        ''' <summary>
        ''' FechaI and FechaF are dates carried as text, not as Date values. Whatever string the
        ''' caller builds is sent unchanged, so its format must be one the service accepts; a
        ''' Nothing value drops the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FechaI As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public FechaF As String
        
        ''' <summary>
        ''' CveUsuario, CveEmpresa and Finalizado are plain integers written at Order 2 to 4 even
        ''' when they are 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public CveUsuario As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public CveEmpresa As Integer
        
        ''' <summary>
        ''' Finalizado is an Integer rather than a Boolean on the wire. The code here sets no limit
        ''' on its range, so any integer value is sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Finalizado As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the wire order. FechaI and FechaF share a type, as do the three
        ''' Integer arguments, so argument mix-ups are not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal FechaI As String, ByVal FechaF As String, ByVal CveUsuario As Integer, ByVal CveEmpresa As Integer, ByVal Finalizado As Integer)
            MyBase.New
            Me.FechaI = FechaI
            Me.FechaF = FechaF
            Me.CveUsuario = CveUsuario
            Me.CveEmpresa = CveEmpresa
            Me.Finalizado = Finalizado
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the cuts listing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetVtaCortesResponse
        
        ''' <summary>
        ''' The incoming element must be named GetVtaCortesResponse to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVtaCortesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetVtaCortesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetVtaCortesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the list of cuts as its only data member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetVtaCortesResponseBody
        
        ''' <summary>
        ''' A collection of ClsVtaCortesWS that is Nothing when the element is absent, so callers
        ''' should check for Nothing before counting or iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetVtaCortesResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaCortesWS)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetVtaCortesResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaCortesWS))
            MyBase.New
            Me.GetVtaCortesResult = GetVtaCortesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listing the cash movements of one cut, sent as GetVta_MovimientosCajas.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetVta_MovimientosCajasRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVta_MovimientosCajas", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetVta_MovimientosCajasRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the two keys that select the movements to list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetVta_MovimientosCajasRequestBody
        
        ''' <summary>
        ''' CveCorte picks the cut and TipoMovimiento the kind of movement. Both are Integers
        ''' written even when 0, at Order 0 and 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public CveCorte As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public TipoMovimiento As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so passing them in the wrong order compiles and queries the
        ''' wrong cut or type.
        ''' </summary>
        Public Sub New(ByVal CveCorte As Integer, ByVal TipoMovimiento As Integer)
            MyBase.New
            Me.CveCorte = CveCorte
            Me.TipoMovimiento = TipoMovimiento
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the cash-movements listing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetVta_MovimientosCajasResponse
        
        ''' <summary>
        ''' The incoming element must be named GetVta_MovimientosCajasResponse in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVta_MovimientosCajasResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetVta_MovimientosCajasResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the list of cash movements as its only data member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetVta_MovimientosCajasResponseBody
        
        ''' <summary>
        ''' A collection of ClsMovimientosCajaWS that stays Nothing if the service sends no element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetVta_MovimientosCajasResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMovimientosCajaWS)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetVta_MovimientosCajasResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMovimientosCajaWS))
            MyBase.New
            Me.GetVta_MovimientosCajasResult = GetVta_MovimientosCajasResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for adding a cash movement, sent as AddVta_MovimientosCajas.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddVta_MovimientosCajasRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVta_MovimientosCajas", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.AddVta_MovimientosCajasRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one cash movement with five fields, written in Order 0 to 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddVta_MovimientosCajasRequestBody
        
        ''' <summary>
        ''' CveCorte ties the movement to a cut and CveUsuario records the user. Both are always
        ''' written, including 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public CveCorte As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public CveUsuario As Integer
        
        ''' <summary>
        ''' Importe is sent as a Double (xs:double), while ImporteInicial in AddVtaCortesRequestBody
        ''' is a Decimal. Amounts here therefore follow binary floating-point rules.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Importe As Double
        
        ''' <summary>
        ''' The only optional member of this body: a Nothing Descripcion is left out of the XML, and
        ''' any assigned string is sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Descripcion As String
        
        ''' <summary>
        ''' TipoMovimiento has the same name and type as the filter field in
        ''' GetVta_MovimientosCajasRequestBody. The code here sets no range for it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public TipoMovimiento As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the wire order: cut, user, amount, description, type. CveCorte,
        ''' CveUsuario and TipoMovimiento are all Integer, so swapping them compiles without
        ''' complaint.
        ''' </summary>
        Public Sub New(ByVal CveCorte As Integer, ByVal CveUsuario As Integer, ByVal Importe As Double, ByVal Descripcion As String, ByVal TipoMovimiento As Integer)
            MyBase.New
            Me.CveCorte = CveCorte
            Me.CveUsuario = CveUsuario
            Me.Importe = Importe
            Me.Descripcion = Descripcion
            Me.TipoMovimiento = TipoMovimiento
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for adding a cash movement.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddVta_MovimientosCajasResponse
        
        ''' <summary>
        ''' The incoming element must be named AddVta_MovimientosCajasResponse to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVta_MovimientosCajasResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.AddVta_MovimientosCajasResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the integer outcome of adding a movement.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddVta_MovimientosCajasResponseBody
        
        ''' <summary>
        ''' An Integer result that keeps its default of 0 if the element is missing on receipt.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public AddVta_MovimientosCajasResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddVta_MovimientosCajasResult As Integer)
            MyBase.New
            Me.AddVta_MovimientosCajasResult = AddVta_MovimientosCajasResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for opening a cut, sent as the element AddVtaCortes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddVtaCortesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVtaCortes", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.AddVtaCortesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.AddVtaCortesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the opening data of a cut in wire order 0 to 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddVtaCortesRequestBody
        
        ''' <summary>
        ''' A Date is a value type and is always written. DataContractSerializer records its Kind,
        ''' so a UTC value gets a Z suffix, a Local value gets an offset, and an Unspecified value
        ''' gets neither. An unassigned field is sent as the minimum Date.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public FechaInicial As Date
        
        ''' <summary>
        ''' ImporteInicial is a Decimal, so an amount such as 100.10 keeps exactly those digits on
        ''' the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ImporteInicial As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public CveUsuario As Integer
        
        ''' <summary>
        ''' The only optional member of this body: a Nothing Descripcion is dropped from the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Descripcion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public CveEmpresa As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the wire order. CveUsuario and CveEmpresa are both Integer and can be
        ''' swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal FechaInicial As Date, ByVal ImporteInicial As Decimal, ByVal CveUsuario As Integer, ByVal Descripcion As String, ByVal CveEmpresa As Integer)
            MyBase.New
            Me.FechaInicial = FechaInicial
            Me.ImporteInicial = ImporteInicial
            Me.CveUsuario = CveUsuario
            Me.Descripcion = Descripcion
            Me.CveEmpresa = CveEmpresa
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for opening a cut.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddVtaCortesResponse
        
        ''' <summary>
        ''' The incoming element must be named AddVtaCortesResponse to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddVtaCortesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.AddVtaCortesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.AddVtaCortesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the integer outcome of opening a cut.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AddVtaCortesResponseBody
        
        ''' <summary>
        ''' An Integer result that stays 0 when the element is absent on receipt.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public AddVtaCortesResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddVtaCortesResult As Integer)
            MyBase.New
            Me.AddVtaCortesResult = AddVtaCortesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for listing the payments of the sales in a cut, sent as GetVentasPagoGet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetVentasPagoGetRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVentasPagoGet", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetVentasPagoGetRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetVentasPagoGetRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the cut key and company key, both plain integers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetVentasPagoGetRequestBody
        
        ''' <summary>
        ''' CveCorte and CveEmpresa are written at Order 0 and 1, including when they are 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public CveCorte As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public CveEmpresa As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are Integer, so the compiler does not catch them being passed in reverse.
        ''' </summary>
        Public Sub New(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer)
            MyBase.New
            Me.CveCorte = CveCorte
            Me.CveEmpresa = CveEmpresa
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the sale-payments listing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetVentasPagoGetResponse
        
        ''' <summary>
        ''' The incoming element must be named GetVentasPagoGetResponse to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVentasPagoGetResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As PV6.WS_PuntoVenta.GetVentasPagoGetResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PV6.WS_PuntoVenta.GetVentasPagoGetResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the list of sale payments as its only data member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetVentasPagoGetResponseBody
        
        ''' <summary>
        ''' A collection of ClsVtaVentasPagoWS that is Nothing when the service omits it, so callers
        ''' must check before using it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetVentasPagoGetResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaVentasPagoWS)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetVentasPagoGetResult As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaVentasPagoWS))
            MyBase.New
            Me.GetVentasPagoGetResult = GetVentasPagoGetResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Hands the outcome of an asynchronous HelloWorld call to its completion handler.
    ''' AsyncCompletedEventArgs keeps the error, the cancelled flag and the caller's userState, and
    ''' this class adds the typed result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values produced by the finished call. Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled flag and userState go to the base class, and the results array
        ''' is kept by reference as given.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, or an InvalidOperationException when it was cancelled. Reading
                ' Result after a failed or cancelled call therefore throws instead of returning a
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Takes the first element of results. If results is Nothing or empty, this line
                ' throws. A Nothing element converts to a Nothing String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the product-and-service list from an asynchronous GetProductosServicios call to its
    ''' handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetProductosServiciosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this property first checks for an error or cancellation, so handlers should test
        ''' Error or Cancelled before touching Result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsProductosServiciosWS)
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast to the collection type succeeds only when results(0) really is that
                ' collection or Nothing. Any other object throws InvalidCastException, and Nothing
                ' passes through as Nothing.
                Return CType(Me.results(0),System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsProductosServiciosWS))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the UsuarioWS from an asynchronous GetUsuariosDetalle call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUsuariosDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns a single UsuarioWS, which is Nothing when the service returned none.
        ''' </summary>
        Public ReadOnly Property Result() As PV6.WS_PuntoVenta.UsuarioWS
            Get
                ' Throws for a failed or cancelled call before any result is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PV6.WS_PuntoVenta.UsuarioWS)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the integer from an asynchronous GetUsuariosRolesProcesos call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUsuariosRolesProcesosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Visual Basic conversion rules, a Nothing results(0) converts to 0. A
                ' failed lookup that produced no value therefore reads the same as a real result
                ' of 0, unless Error or Cancelled is checked.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the payment-methods list from an asynchronous GetMetodosPagos call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetMetodosPagosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMetodosPagoWS)
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only for the matching collection type or Nothing; any other
                ' object in results(0) throws InvalidCastException.
                Return CType(Me.results(0),System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMetodosPagoWS))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the Boolean outcome of an asynchronous AddVenta call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddVentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing results(0) converts to False under Visual Basic rules, so False may
                ' mean either a negative answer or no value at all.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the cuts list from an asynchronous GetVtaCortes call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetVtaCortesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaCortesWS)
            Get
                ' Throws when the call failed or was cancelled, so a handler reads the list only
                ' after a successful completion.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsVtaCortesWS))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the cash-movements list from an asynchronous GetVta_MovimientosCajas call to its
    ''' handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetVta_MovimientosCajasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMovimientosCajaWS)
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the collection from the first result slot, or Nothing when that slot
                ' holds Nothing.
                Return CType(Me.results(0),System.Collections.ObjectModel.ObservableCollection(Of PV6.WS_PuntoVenta.ClsMovimientosCajaWS))
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the integer outcome of an asynchronous AddVta_MovimientosCajas call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddVta_MovimientosCajasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first result becomes 0 through the Integer conversion.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the integer outcome of an asynchronous AddVtaCortes call to its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AddVtaCortesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws when the call failed or was cancelled; the integer is read only after a
                ' normal completion.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the Boolean outcome of an asynchronous UpdateFinalizadoVtaCortes call to its
    ''' handler, built the same way as the other completion argument classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UpdateFinalizadoVtaCortesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts the first result slot to Boolean, so a Nothing value reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
