' Stands in for the point-of-sale SOAP service (WS_PuntoVenta.asmx) that PV6's screens call: a small
' working replacement, in memory, seeded from datos.xml. It answers the eleven operations that PV6
' calls, with PV6's own request, response and data classes and the Actions of WS_PuntoVentaSoap.

<ServiceContract([Namespace]:="http://tempuri.org/")>
Public Interface IServicioPuntoVenta

    <OperationContract(Action:="http://tempuri.org/GetProductosServicios")>
    Function GetProductosServicios(ByVal request As GetProductosServiciosRequest) As GetProductosServiciosResponse

    <OperationContract(Action:="http://tempuri.org/GetUsuariosDetalle")>
    Function GetUsuariosDetalle(ByVal request As GetUsuariosDetalleRequest) As GetUsuariosDetalleResponse

    <OperationContract(Action:="http://tempuri.org/GetUsuariosRolesProcesos")>
    Function GetUsuariosRolesProcesos(ByVal request As GetUsuariosRolesProcesosRequest) As GetUsuariosRolesProcesosResponse

    <OperationContract(Action:="http://tempuri.org/GetMetodosPagos")>
    Function GetMetodosPagos(ByVal request As GetMetodosPagosRequest) As GetMetodosPagosResponse

    <OperationContract(Action:="http://tempuri.org/AddVenta")>
    Function AddVenta(ByVal request As AddVentaRequest) As AddVentaResponse

    <OperationContract(Action:="http://tempuri.org/GetVtaCortes")>
    Function GetVtaCortes(ByVal request As GetVtaCortesRequest) As GetVtaCortesResponse

    <OperationContract(Action:="http://tempuri.org/GetVta_MovimientosCajas")>
    Function GetVta_MovimientosCajas(ByVal request As GetVta_MovimientosCajasRequest) As GetVta_MovimientosCajasResponse

    <OperationContract(Action:="http://tempuri.org/AddVta_MovimientosCajas")>
    Function AddVta_MovimientosCajas(ByVal request As AddVta_MovimientosCajasRequest) As AddVta_MovimientosCajasResponse

    <OperationContract(Action:="http://tempuri.org/AddVtaCortes")>
    Function AddVtaCortes(ByVal request As AddVtaCortesRequest) As AddVtaCortesResponse

    <OperationContract(Action:="http://tempuri.org/UpdateFinalizadoVtaCortes")>
    Function UpdateFinalizadoVtaCortes(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer) As Boolean

    <OperationContract(Action:="http://tempuri.org/GetVentasPagoGet")>
    Function GetVentasPagoGet(ByVal request As GetVentasPagoGetRequest) As GetVentasPagoGetResponse

End Interface

''' <summary>
''' One instance serves every call, one call at a time, so the lists below need no locking.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single)>
Public Class ServicioPuntoVenta
    Implements IServicioPuntoVenta

    Private Const Efectivo As Integer = 1

    Private Class Corte
        Public CveCorte As Integer
        Public FechaInicial As Date
        Public ImporteInicial As Double
        Public Descripcion As String
        Public CveUsuario As Integer
        Public CveEmpresa As Integer
        Public Finalizado As Boolean
    End Class

    Private Class Movimiento
        Public CveMovimiento As Integer
        Public CveCorte As Integer
        Public Importe As Double
        Public Descripcion As String
        Public TipoMovimiento As Integer
    End Class

    Private ReadOnly datos As XElement
    Private ReadOnly cortes As New List(Of Corte)
    Private ReadOnly ventas As New List(Of ClsVentaWS)
    Private ReadOnly movimientos As New List(Of Movimiento)

    Public Sub New(ByVal datos As XElement)
        Me.datos = datos
    End Sub

    Public Function GetProductosServicios(ByVal request As GetProductosServiciosRequest) As GetProductosServiciosResponse Implements IServicioPuntoVenta.GetProductosServicios
        Dim b = request.Body
        Dim lista As New ObservableCollection(Of ClsProductosServiciosWS)
        For Each p In datos.<Producto>
            If CInt(p.@CveEmpresa) <> b.CveEmpresa Then Continue For
            If b.CvePS <> -1 AndAlso CInt(p.@CvePS) <> b.CvePS Then Continue For
            If b.CveClasificacion <> -1 AndAlso CInt(p.@CveClasificacion) <> b.CveClasificacion Then Continue For
            If b.Codigo IsNot Nothing AndAlso b.Codigo <> "-1" AndAlso p.@Codigo <> b.Codigo Then Continue For
            If b.PS IsNot Nothing AndAlso b.PS <> "-1" AndAlso p.@PS.IndexOf(b.PS, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
            lista.Add(New ClsProductosServiciosWS With {
                .CvePS = CInt(p.@CvePS), .CveClasificacion = CInt(p.@CveClasificacion),
                .CveUnidadMedida = CInt(p.@CveUnidadMedida), .Codigo = p.@Codigo, .PS = p.@PS,
                .Precio = CDbl(p.Attribute("Precio")), .Oferta = CDbl(p.Attribute("Oferta")),
                .IVA = CDbl(p.Attribute("IVA"))})
        Next
        Return New GetProductosServiciosResponse(New GetProductosServiciosResponseBody(lista))
    End Function

    Public Function GetUsuariosDetalle(ByVal request As GetUsuariosDetalleRequest) As GetUsuariosDetalleResponse Implements IServicioPuntoVenta.GetUsuariosDetalle
        Dim usuario As New UsuarioWS
        Dim u = datos.<Usuario>.FirstOrDefault(Function(x) CInt(x.@CveUsuario) = request.Body.CveUsuario)
        If u IsNot Nothing Then
            Dim rol = datos.<Rol>.First(Function(x) x.@CveRol = u.@CveRol)
            Dim e = datos.<Empresa>.First(Function(x) x.@CveEmpresa = u.@CveEmpresa)
            With usuario
                .CveUsuario = CInt(u.@CveUsuario)
                .Nombre = u.@Nombre
                .CveRol = CInt(rol.@CveRol)
                .Rol = rol.@Rol
                .CveEmpresa = CInt(e.@CveEmpresa)
                .NombreEmpresa = e.@Empresa
                .CveSucursal = CInt(u.@CveSucursal)
                .Empresa = New Empresa With {
                    .CveEmpresa = CInt(e.@CveEmpresa), .EmpresaMember = e.@Empresa, .Direccion = e.@Direccion,
                    .Colonia = e.@Colonia, .CP = CInt(e.@CP), .Ciudad = e.@Ciudad, .Estado = e.@Estado,
                    .RFC = e.@RFC, .Telefono = e.@Telefono}
            End With
        End If
        Return New GetUsuariosDetalleResponse(New GetUsuariosDetalleResponseBody(usuario))
    End Function

    Public Function GetUsuariosRolesProcesos(ByVal request As GetUsuariosRolesProcesosRequest) As GetUsuariosRolesProcesosResponse Implements IServicioPuntoVenta.GetUsuariosRolesProcesos
        Dim b = request.Body
        Dim clave As Integer = 0
        Dim u = datos.<Usuario>.FirstOrDefault(Function(x) x.@Usuario = b.Usuario AndAlso x.@Contrasena = b.Contraseña)
        If u IsNot Nothing Then
            Dim procesos = datos.<Rol>.First(Function(x) x.@CveRol = u.@CveRol).@Procesos.Split(","c)
            If procesos.Contains(CStr(b.CveProceso)) Then clave = CInt(u.@CveUsuario)
        End If
        Return New GetUsuariosRolesProcesosResponse(New GetUsuariosRolesProcesosResponseBody(clave))
    End Function

    Public Function GetMetodosPagos(ByVal request As GetMetodosPagosRequest) As GetMetodosPagosResponse Implements IServicioPuntoVenta.GetMetodosPagos
        Dim lista As New ObservableCollection(Of ClsMetodosPagoWS)(
            From m In datos.<MetodoPago>
            Select New ClsMetodosPagoWS With {.CveMetodoPago = CInt(m.@CveMetodoPago), .MetodoPago = m.@MetodoPago, .Importe = 0})
        Return New GetMetodosPagosResponse(New GetMetodosPagosResponseBody(lista))
    End Function

    Public Function AddVenta(ByVal request As AddVentaRequest) As AddVentaResponse Implements IServicioPuntoVenta.AddVenta
        Dim venta = request.Body.Parametros
        Dim guardada = venta IsNot Nothing AndAlso Abierto(venta.CveCorte) IsNot Nothing
        If guardada Then
            venta.CveVenta = ventas.Count + 1
            ventas.Add(venta)
        End If
        Return New AddVentaResponse(New AddVentaResponseBody(guardada))
    End Function

    Public Function GetVtaCortes(ByVal request As GetVtaCortesRequest) As GetVtaCortesResponse Implements IServicioPuntoVenta.GetVtaCortes
        Dim b = request.Body
        Dim lista As New ObservableCollection(Of ClsVtaCortesWS)
        For Each c In cortes.OrderByDescending(Function(x) x.CveCorte)
            If c.CveUsuario <> b.CveUsuario OrElse c.CveEmpresa <> b.CveEmpresa OrElse c.Finalizado <> (b.Finalizado = 1) Then Continue For
            If Not SinLimite(b.FechaI) AndAlso c.FechaInicial < CDate(b.FechaI) Then Continue For
            If Not SinLimite(b.FechaF) AndAlso c.FechaInicial > CDate(b.FechaF) Then Continue For
            Dim u = datos.<Usuario>.First(Function(x) CInt(x.@CveUsuario) = c.CveUsuario)
            Dim suyas = ventas.Where(Function(v) v.CveCorte = c.CveCorte)
            Dim suyos = movimientos.Where(Function(m) m.CveCorte = c.CveCorte)
            lista.Add(New ClsVtaCortesWS With {
                .CveCorte = c.CveCorte, .FechaInicial = c.FechaInicial,
                .ImporteInicial = c.ImporteInicial, .Descripcion = c.Descripcion,
                .UsuarioNombre = u.@Nombre,
                .Vendido = suyas.Sum(Function(v) v.Total),
                .VendidoEfectivo = suyas.Sum(Function(v) Cobrado(v, Efectivo)),
                .Ingresado = suyos.Where(Function(m) m.TipoMovimiento = 1).Sum(Function(m) m.Importe),
                .Retirado = suyos.Where(Function(m) m.TipoMovimiento = 0).Sum(Function(m) m.Importe)})
        Next
        Return New GetVtaCortesResponse(New GetVtaCortesResponseBody(lista))
    End Function

    Public Function GetVta_MovimientosCajas(ByVal request As GetVta_MovimientosCajasRequest) As GetVta_MovimientosCajasResponse Implements IServicioPuntoVenta.GetVta_MovimientosCajas
        Dim b = request.Body
        Dim lista As New ObservableCollection(Of ClsMovimientosCajaWS)(
            From m In movimientos
            Where m.CveCorte = b.CveCorte AndAlso m.TipoMovimiento = b.TipoMovimiento
            Select New ClsMovimientosCajaWS With {
                .CveMovimiento = m.CveMovimiento, .CveCorte = m.CveCorte, .Importe = m.Importe,
                .Descripcion = m.Descripcion, .TipoMovimiento = CStr(m.TipoMovimiento)})
        Return New GetVta_MovimientosCajasResponse(New GetVta_MovimientosCajasResponseBody(lista))
    End Function

    Public Function AddVta_MovimientosCajas(ByVal request As AddVta_MovimientosCajasRequest) As AddVta_MovimientosCajasResponse Implements IServicioPuntoVenta.AddVta_MovimientosCajas
        Dim b = request.Body
        Dim clave As Integer = 0
        If Abierto(b.CveCorte) IsNot Nothing Then
            clave = movimientos.Count + 1
            movimientos.Add(New Movimiento With {
                .CveMovimiento = clave, .CveCorte = b.CveCorte,
                .Importe = b.Importe, .Descripcion = b.Descripcion, .TipoMovimiento = b.TipoMovimiento})
        End If
        Return New AddVta_MovimientosCajasResponse(New AddVta_MovimientosCajasResponseBody(clave))
    End Function

    Public Function AddVtaCortes(ByVal request As AddVtaCortesRequest) As AddVtaCortesResponse Implements IServicioPuntoVenta.AddVtaCortes
        Dim b = request.Body
        Dim c As New Corte With {
            .CveCorte = cortes.Count + 1, .FechaInicial = b.FechaInicial, .ImporteInicial = b.ImporteInicial,
            .CveUsuario = b.CveUsuario, .Descripcion = b.Descripcion, .CveEmpresa = b.CveEmpresa}
        cortes.Add(c)
        Return New AddVtaCortesResponse(New AddVtaCortesResponseBody(c.CveCorte))
    End Function

    Public Function UpdateFinalizadoVtaCortes(ByVal CveCorte As Integer, ByVal CveEmpresa As Integer) As Boolean Implements IServicioPuntoVenta.UpdateFinalizadoVtaCortes
        Dim c = Abierto(CveCorte)
        If c Is Nothing OrElse c.CveEmpresa <> CveEmpresa Then Return False
        c.Finalizado = True
        Return True
    End Function

    Public Function GetVentasPagoGet(ByVal request As GetVentasPagoGetRequest) As GetVentasPagoGetResponse Implements IServicioPuntoVenta.GetVentasPagoGet
        Dim b = request.Body
        Dim suyas = ventas.Where(Function(v) v.CveCorte = b.CveCorte AndAlso v.CveEmpresa = b.CveEmpresa).ToList()
        Dim lista As New ObservableCollection(Of ClsVtaVentasPagoWS)
        For Each m In datos.<MetodoPago>
            Dim importe = suyas.Sum(Function(v) Cobrado(v, CInt(m.@CveMetodoPago)))
            If importe <> 0 Then lista.Add(New ClsVtaVentasPagoWS With {.CveCorte = b.CveCorte, .MetodoPago = m.@MetodoPago, .Importe = importe})
        Next
        Return New GetVentasPagoGetResponse(New GetVentasPagoGetResponseBody(lista))
    End Function

    Private Function Abierto(ByVal CveCorte As Integer) As Corte
        Return cortes.FirstOrDefault(Function(c) c.CveCorte = CveCorte AndAlso Not c.Finalizado)
    End Function

    ''' <summary>
    ''' What a sale took in one payment method; the change, paid out in cash, comes off the cash.
    ''' </summary>
    Private Function Cobrado(ByVal venta As ClsVentaWS, ByVal CveMetodoPago As Integer) As Double
        If venta.MetodoPago Is Nothing Then Return 0
        Dim importe = venta.MetodoPago.Where(Function(m) m.CveMetodoPago = CveMetodoPago).Sum(Function(m) m.Importe)
        If CveMetodoPago = Efectivo Then importe -= Math.Max(0, venta.MetodoPago.Sum(Function(m) m.Importe) - venta.Total)
        Return importe
    End Function

    Private Shared Function SinLimite(ByVal fecha As String) As Boolean
        Return String.IsNullOrEmpty(fecha) OrElse fecha = "-1"
    End Function

End Class
