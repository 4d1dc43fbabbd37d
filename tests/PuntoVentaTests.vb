Imports PV6.WS_PuntoVenta

''' <summary>
''' Each call goes through WS_PuntoVentaSoapClient built with its parameterless constructor, as the
''' screens build it, against the point-of-sale service of stubs/ (seeded from stubs/datos.xml).
''' </summary>
<Collection("Servicios")>
Public Class PuntoVentaTests

    ''' <summary>
    ''' Filters only by Codigo and PS, since the service of stubs/ skips each filter given -1 or
    ''' "-1"; PS matches as a case-insensitive substring, Codigo only exactly.
    ''' </summary>
    Private Shared Function Productos(ByVal Codigo As String, ByVal PS As String) As Task(Of GetProductosServiciosCompletedEventArgs)
        ' A new client for each call, as in every helper here, so only this call's handler is
        ' attached to its Completed event.
        Dim proxy As New WS_PuntoVentaSoapClient
        Return Llamar(Of GetProductosServiciosCompletedEventArgs)(Sub(h) AddHandler proxy.GetProductosServiciosCompleted, h,
                                                                Sub() proxy.GetProductosServiciosAsync(-1, -1, Codigo, PS, 7, 3))
    End Function

    <Fact>
    Public Async Function GetProductosServicios_PorCodigoPorDescripcionYCodigoDesconocido() As Task
        ' Only one product in datos.xml has this exact code, and Precio, Oferta and IVA are read
        ' from its attributes.
        Dim porCodigo = (Await Productos("7501000222", "-1")).Result
        Assert.Equal(1, porCodigo.Count)
        Assert.Equal("Refresco de naranja 600 ml", porCodigo(0).PS)
        Assert.Equal(17.0, porCodigo(0).Precio)
        Assert.Equal(15.0, porCodigo(0).Oferta)
        Assert.Equal(16.0, porCodigo(0).IVA)

        ' Upper-case REFRESCO still matches because the stub ignores case; the expected order is
        ' the order of the Producto elements in datos.xml, which the stub keeps.
        Dim porDescripcion = (Await Productos("-1", "REFRESCO")).Result
        Assert.Equal({"7501000111", "7501000222"}, porDescripcion.Select(Function(p) p.Codigo))

        ' An unknown code gives an empty collection, not Nothing, because the stub always returns
        ' the list it built.
        Assert.Empty((Await Productos("0000000000", "-1")).Result)
    End Function

    <Fact>
    Public Async Function GetUsuariosDetalle_ConocidoConSuEmpresaYDesconocidoConClaveCero() As Task
        Dim proxy As New WS_PuntoVentaSoapClient
        ' The company fields come from the Empresa element whose CveEmpresa matches the user's.
        Dim conocido = (Await Llamar(Of GetUsuariosDetalleCompletedEventArgs)(Sub(h) AddHandler proxy.GetUsuariosDetalleCompleted, h,
                                                                             Sub() proxy.GetUsuariosDetalleAsync(1))).Result
        Assert.Equal(1, conocido.CveUsuario)
        Assert.Equal(3, conocido.CveSucursal)
        Assert.Equal("Abarrotes La Esquina", conocido.Empresa.EmpresaMember)
        Assert.Equal("Av. Juarez 120", conocido.Empresa.Direccion)
        Assert.Equal("Morelia", conocido.Empresa.Ciudad)
        Assert.Equal("Michoacan", conocido.Empresa.Estado)
        Assert.Equal("AES010101AB1", conocido.Empresa.RFC)
        Assert.Equal("443 312 4567", conocido.Empresa.Telefono)

        proxy = New WS_PuntoVentaSoapClient
        Dim desconocido = (Await Llamar(Of GetUsuariosDetalleCompletedEventArgs)(Sub(h) AddHandler proxy.GetUsuariosDetalleCompleted, h,
                                                                                Sub() proxy.GetUsuariosDetalleAsync(99))).Result
        ' For an unknown key the stub still returns a new, unfilled UsuarioWS, so CveUsuario reads
        ' 0 rather than the result being Nothing.
        Assert.Equal(0, desconocido.CveUsuario)
    End Function

    Private Shared Async Function Permiso(ByVal Usuario As String, ByVal Contraseña As String, ByVal CveProceso As Integer) As Task(Of Integer)
        Dim ws As New WS_PuntoVentaSoapClient
        Return (Await Llamar(Of GetUsuariosRolesProcesosCompletedEventArgs)(Sub(h) AddHandler ws.GetUsuariosRolesProcesosCompleted, h,
                                                                           Sub() ws.GetUsuariosRolesProcesosAsync(Usuario, Contraseña, CveProceso))).Result
    End Function

    <Fact>
    Public Async Function GetUsuariosRolesProcesos_SoloConContraseñaYProcesoDelRol() As Task
        ' The answer is the user's own key, not a flag: the stub gives it only when the password
        ' matches and 63 is in the comma-separated Procesos list of the user's role.
        Assert.Equal(2, Await Permiso("supervisor", "super456", 63))
        ' A wrong password and a process outside the role both give 0.
        Assert.Equal(0, Await Permiso("supervisor", "otra", 63))
        Assert.Equal(0, Await Permiso("cajero", "cajero123", 66))
    End Function

    <Fact>
    Public Async Function GetMetodosPagos_SinImporteYEfectivoConClaveUno() As Task
        Dim ws As New WS_PuntoVentaSoapClient
        Dim metodos = (Await Llamar(Of GetMetodosPagosCompletedEventArgs)(Sub(h) AddHandler ws.GetMetodosPagosCompleted, h,
                                                                         Sub() ws.GetMetodosPagosAsync())).Result
        ' Cash must keep key 1, since the stub's Efectivo constant is 1 and only that method has
        ' the change taken off.
        Assert.Equal("Efectivo", metodos.Single(Function(m) m.CveMetodoPago = 1).MetodoPago)
        Assert.True(metodos.Count > 1)
        ' The stub sets Importe to 0 on every method it returns.
        Assert.All(metodos, Sub(m) Assert.Equal(0.0, m.Importe))
    End Function

    ''' <summary>
    ''' "-1" for both dates lifts the date limits; Finalizado 1 asks for closed cortes and any other
    ''' value for open ones.
    ''' </summary>
    Private Shared Async Function CortesAbiertos(ByVal Finalizado As Integer) As Task(Of ObjectModel.ObservableCollection(Of ClsVtaCortesWS))
        Dim proxy As New WS_PuntoVentaSoapClient
        Return (Await Llamar(Of GetVtaCortesCompletedEventArgs)(Sub(h) AddHandler proxy.GetVtaCortesCompleted, h,
                                                               Sub() proxy.GetVtaCortesAsync("-1", "-1", 2, 7, Finalizado))).Result
    End Function

    ''' <summary>
    ''' Gives the new movement's key, or 0 when the corte is not open; type 1 counts as Ingresado
    ''' and 0 as Retirado.
    ''' </summary>
    Private Shared Async Function Movimiento(ByVal CveCorte As Integer, ByVal Importe As Double, ByVal TipoMovimiento As Integer) As Task(Of Integer)
        Dim proxy As New WS_PuntoVentaSoapClient
        Return (Await Llamar(Of AddVta_MovimientosCajasCompletedEventArgs)(Sub(h) AddHandler proxy.AddVta_MovimientosCajasCompleted, h,
                                                                          Sub() proxy.AddVta_MovimientosCajasAsync(CveCorte, 2, Importe, "Caja", TipoMovimiento))).Result
    End Function

    Private Shared Async Function Movimientos(ByVal CveCorte As Integer, ByVal TipoMovimiento As Integer) As Task(Of ObjectModel.ObservableCollection(Of ClsMovimientosCajaWS))
        Dim proxy As New WS_PuntoVentaSoapClient
        Return (Await Llamar(Of GetVta_MovimientosCajasCompletedEventArgs)(Sub(h) AddHandler proxy.GetVta_MovimientosCajasCompleted, h,
                                                                          Sub() proxy.GetVta_MovimientosCajasAsync(CveCorte, TipoMovimiento))).Result
    End Function

    ''' <summary>
    ''' True only when the corte is still open and belongs to company 7.
    ''' </summary>
    Private Shared Async Function Cerrar(ByVal CveCorte As Integer) As Task(Of Boolean)
        Dim proxy As New WS_PuntoVentaSoapClient
        Return (Await Llamar(Of UpdateFinalizadoVtaCortesCompletedEventArgs)(Sub(h) AddHandler proxy.UpdateFinalizadoVtaCortesCompleted, h,
                                                                            Sub() proxy.UpdateFinalizadoVtaCortesAsync(CveCorte, 7))).Result
    End Function

    <Fact>
    Public Async Function Turno_AbrirVenderMoverCajaYCerrar() As Task
        Dim proxy As New WS_PuntoVentaSoapClient
        Dim corte = (Await Llamar(Of AddVtaCortesCompletedEventArgs)(Sub(h) AddHandler proxy.AddVtaCortesCompleted, h,
                                                                    Sub() proxy.AddVtaCortesAsync(Now, 500D, 2, "Turno de la mañana", 7))).Result
        ' The stub numbers cortes from 1 in the order they are opened, so a key above 0 means it
        ' was stored.
        Assert.True(corte > 0)

        ' Two lines of 68.50 in all, paid 30 by card and 50 in cash: 11.50 of change.
        Dim venta As New ClsVentaWS With {.TipoDocto = "Rem", .SubTotal = 63.53, .IVA = 4.97, .Total = 68.5, .Fecha = Now,
                                         .CveUsuario = 2, .CveCorte = corte, .CveEmpresa = 7}
        ' Line totals add up to the sale's Total: 2 × 18 + 32.50 = 68.50.
        venta.Detalle = New ObjectModel.ObservableCollection(Of ClsVentaDetalleWS) From {
            New ClsVentaDetalleWS With {.CvePS = 1, .Codigo = "7501000111", .Cantidad = 2, .PU = 18, .PrecioFinal = 18, .Total = 36, .IVA = 0.16},
            New ClsVentaDetalleWS With {.CvePS = 3, .Codigo = "7501000333", .Cantidad = 1, .PU = 32.5, .PrecioFinal = 32.5, .Total = 32.5}}
        ' The Vales entry at 0 is left out of GetVentasPagoGet below because its sum is 0.
        venta.MetodoPago = New ObjectModel.ObservableCollection(Of ClsMetodosPagoWS) From {
            New ClsMetodosPagoWS With {.CveMetodoPago = 1, .MetodoPago = "Efectivo", .Importe = 50},
            New ClsMetodosPagoWS With {.CveMetodoPago = 2, .MetodoPago = "Tarjeta", .Importe = 30},
            New ClsMetodosPagoWS With {.CveMetodoPago = 3, .MetodoPago = "Vales", .Importe = 0}}
        proxy = New WS_PuntoVentaSoapClient
        ' The stub stores the sale only while its corte is open.
        Assert.True((Await Llamar(Of AddVentaCompletedEventArgs)(Sub(h) AddHandler proxy.AddVentaCompleted, h,
                                                                Sub() proxy.AddVentaAsync(venta))).Result)

        ' Single holds only while this is the one open corte for user 2 and company 7 in the
        ' stub's memory, which lasts as long as its host runs.
        Dim abierto = (Await CortesAbiertos(0)).Single()
        Assert.Equal(corte, abierto.CveCorte)
        Assert.Equal(500.0, abierto.ImporteInicial)
        Assert.Equal(68.5, abierto.Vendido)
        ' Cash less change: 50 + 30 = 80 paid, 80 − 68.5 = 11.5 change, 50 − 11.5 = 38.5; Vendido
        ' is the plain Total.
        Assert.Equal(38.5, abierto.VendidoEfectivo)
        Assert.Equal("Luis Garcia", abierto.UsuarioNombre)

        proxy = New WS_PuntoVentaSoapClient
        Dim pagos = (Await Llamar(Of GetVentasPagoGetCompletedEventArgs)(Sub(h) AddHandler proxy.GetVentasPagoGetCompleted, h,
                                                                        Sub() proxy.GetVentasPagoGetAsync(corte, 7))).Result
        ' Methods come in datos.xml order, and the invariant culture keeps 38.5 written with a
        ' point.
        Assert.Equal({"Efectivo 38.5", "Tarjeta 30"}, pagos.Select(Function(p) p.MetodoPago & " " & p.Importe.ToString(Globalization.CultureInfo.InvariantCulture)))

        Assert.True(Await Movimiento(corte, 100, 1) > 0)
        Assert.True(Await Movimiento(corte, 40, 0) > 0)
        ' Each query filters by both corte and type, so each list holds just its one movement.
        Assert.Equal(100.0, (Await Movimientos(corte, 1)).Single().Importe)
        Assert.Equal(40.0, (Await Movimientos(corte, 0)).Single().Importe)
        abierto = (Await CortesAbiertos(0)).Single()
        Assert.Equal(100.0, abierto.Ingresado)
        Assert.Equal(40.0, abierto.Retirado)

        Assert.True(Await Cerrar(corte))
        ' The second close fails because the stub only finds cortes not yet finalized.
        Assert.False(Await Cerrar(corte))
        ' The closed corte no longer shows among open ones but does with Finalizado 1.
        Assert.Empty(Await CortesAbiertos(0))
        Assert.Contains(corte, (Await CortesAbiertos(1)).Select(Function(c) c.CveCorte))
    End Function

End Class
