' Looks up a product or service through the point-of-sale web service and defines the data shapes
' a sale uses. ProductosServicios clears Terminado and starts the asynchronous call.
' ProductosServiciosCompletado later copies a single match into Articulo and sets Terminado.
' Callers therefore wait for Terminado before reading Articulo. The nested classes are plain
' containers for a sale, its detail lines, payment methods and cash movements.
Imports PV6.WS_PuntoVenta
Imports System.Windows
Imports System.Collections.ObjectModel


Public Class ClsPV

    ''' <summary>
    ''' Each ClsPV instance has one SOAP client, and every lookup reuses it, which is why the
    ''' handler is detached and re-attached rather than added on each call.
    ''' </summary>
    Private proxy As WS_PuntoVenta.WS_PuntoVentaSoapClient = New WS_PuntoVenta.WS_PuntoVentaSoapClient()
    ''' <summary>
    ''' Completion flag that is false while a request is outstanding and true once the completion
    ''' handler has run, whether or not Articulo changed.
    ''' </summary>
    Private Terminado_ As Boolean

    Property Terminado() As Boolean
        Get
            Return Terminado_
        End Get

        Set(ByVal value As Boolean)
            Terminado_ = value
        End Set
    End Property

    ''' <summary>
    ''' Receives the looked-up item, and the same instance is overwritten on each successful lookup,
    ''' so anyone holding a reference sees the new values.
    ''' </summary>
    Public Articulo As New ClsVentaDetalle
    Private disposedValue As Boolean = False

    Public Sub New()
    End Sub


    Public Sub ProductosServicios(ByVal Codigo As String, ByVal PS As String)
        Terminado_ = False
        ' The proxy is shared by every lookup, so the handler is attached once.
        RemoveHandler proxy.GetProductosServiciosCompleted, AddressOf ProductosServiciosCompletado
        AddHandler proxy.GetProductosServiciosCompleted, AddressOf ProductosServiciosCompletado
        ' The company and branch keys come from App.UsuarioActual, which must be set before this
        ' call, or a NullReferenceException is thrown before any request is sent.
        proxy.GetProductosServiciosAsync(-1, -1, Codigo, PS, App.UsuarioActual.CveEmpresa, App.UsuarioActual.CveSucursal)

    End Sub

    Protected Sub ProductosServiciosCompletado(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetProductosServiciosCompletedEventArgs)
        ' Articulo is filled only on exactly one match; a failed call, zero or several matches leave
        ' its previous values untouched.
        If result.Error Is Nothing AndAlso result.Result.Count = 1 Then
            With Articulo
                .Cantidad = 1
                .Codigo = result.Result.Item(0).Codigo
                .PS = result.Result.Item(0).PS
                .PU = result.Result.Item(0).Precio
                ' Cantidad was just fixed at 1, so Total equals PU; for example, a PU of 250 gives
                ' a Total of 250.
                .Total = .PU * .Cantidad
                .IVA = result.Result.Item(0).IVA
                ' IVA first holds the percentage returned by the service and is then replaced by
                ' the tax per unit; for example, a PU of 100 with 16 gives 100 * 0.16 = 16.
                .IVA = .PU * (.IVA / 100.0)
            End With
        End If
        ' Set even when the call failed or did not find exactly one match, so a true flag only
        ' means the call has returned.
        Terminado_ = True
    End Sub

    Enum TipoClase
        MetodosPago = 1
        ProductoServicio
    End Enum

    Public Class ClsVenta
        Public CveVenta As Integer
        Public TipoDocto As String
        Public FolioFact As Integer
        Public CveCliente As Integer
        Public CveClienteSucursal As Integer
        Public SubTotal As Double
        Public Descuento As Double
        Public Amortizacion As Double
        Public IVA As Double
        Public RetIVA As Double
        Public RetISR As Double
        Public Total As Double
        Public CveMoneda As Integer
        Public TipoCambio As Double
        Public CveMetodoPago As Integer
        Public CondicionesPago As Integer
        Public FormaPago As Integer
        Public Fecha As Date
        Public MotivoDescuento As String
        Public Observaciones As String
        Public FechaEjecucion As Date
        Public CveVendedor As Integer
        Public CveSucursalEjecucion As Integer
        Public Alfa1 As String
        Public Alfa2 As String
        Public Alfa3 As String
        Public Num1 As Double
        Public Num2 As Double
        Public Num3 As Double
        Public Fech1 As Date
        Public Fech2 As Date
        Public Fech3 As Date
        Public CveUsuario As Integer
        Public CveCorte As Integer
        Public CveEmpresa As Integer
        Public Detalle As List(Of ClsVentaDetalle)
        Public MetodoPago As ObservableCollection(Of WS_PuntoVenta.ClsMetodosPagoWS)
    End Class

    Public Class ClsVentaDetalle
        Public Property CveVenta As Integer
        Public Property CvePS As Integer
        Public Property Cantidad As Double
        Public Property CveUnidadMedida As Integer
        Public Property PU As Double
        Public Property IVA As Double
        Public Property TotalIVA As Double
        Public Property Total As Double
        Public Property Observaciones As String
        Public Property Oferta As Double
        Public Property PrecioFinal As Double
        Public Property Descuento As Double
        Public Property TipoDescuento As Integer
        Public Property CveSubProyecto As Integer
        Public Property PS As String
        Public Property Codigo As String
    End Class

    Public Class ClsMetodoPago
        Public Property CveMetodoPago As Integer
        Public Property MetodoPago As String
        Public Property Importe As Double
    End Class

    Public Class ClsMovimientoCaja
        Public Property CveMovimiento As Integer
        Public Property CveCorte As Integer
        Public Property CveUsuario As Integer
        Public Property TipoMovimiento As Integer
        Public Property Descripcion As String
        Public Property Importe As Double
        Public Property Fecha As Date
    End Class
End Class
