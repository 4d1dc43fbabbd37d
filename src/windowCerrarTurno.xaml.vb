' A closing-shift summary window that loads four independent asynchronous web-service queries when
' it opens and fills its labels and grids as each reply arrives. The shift header and cash figures
' are queried by the current user and company, while the payment-type sales and the cash entries
' and withdrawals are queried by the shift key held in ModXML.Corte. Replies can arrive in any
' order, and each handler writes only its own controls. The close button ends the dialog with a
' positive result.
Imports System.Windows.Controls

Partial Public Class windowCerrarTurno
    Inherits ChildWindow

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnCerrarTurno_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnCerrarTurno.Click
        ' Setting DialogResult closes the child window and reports True to whoever opened it.
        Me.DialogResult = True
    End Sub

    Private Sub windowCerrarTurno_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Input.KeyEventArgs) Handles Me.KeyUp
    End Sub

    Private Sub windowCerrarTurno_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        ' Focus is set before any data loads, since the four queries below complete later.
        btnCerrarTurno.Focus()

        ' All four loads start without waiting for each other, so the window shows partial data
        ' until every reply is in.
        CargaDatosCorte()

        CargaVentasPago()
        CargaEntradas()
        CargaSalidas()
    End Sub

    Private Sub CargaDatosCorte()
        Dim proxy As New WS_PuntoVenta.WS_PuntoVentaSoapClient
        AddHandler proxy.GetVtaCortesCompleted, AddressOf GetVtaCortesCompleted
        proxy.GetVtaCortesAsync("-1", "-1", App.UsuarioActual.CveUsuario, App.UsuarioActual.CveEmpresa, 0)
    End Sub
    Public Sub GetVtaCortesCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetVtaCortesCompletedEventArgs)
        ' Only the first row returned is shown. On a failed call or a null or empty result the
        ' labels stay blank.
        If result.Error Is Nothing AndAlso result.Result IsNot Nothing AndAlso result.Result.Count > 0 Then
            With result.Result.Item(0)
                txtNombre.Text = String.Format("Corte de {0}, del {1}", .UsuarioNombre, .FechaInicial.ToShortDateString)
                ' The closing time is the client's current clock, not a value returned by the
                ' service.
                txtFecha.Text = String.Format("De {0} a las {1}", .FechaInicial.ToShortTimeString, Now.ToShortTimeString)
                txtVentaTotal.Text = .Vendido.ToString("C")
                txtFondo.Text = .ImporteInicial.ToString("C")
                txtVentasEfectivo.Text = .VendidoEfectivo.ToString("C")
                txtEntradas.Text = .Ingresado.ToString("C")
                txtSalidas.Text = .Retirado.ToString("C")
                ' Cash on hand is the opening fund plus cash sales plus entries minus withdrawals,
                ' e.g. 500 + 1200 + 100 - 300 = 1500. Non-cash sales in Vendido are not counted
                ' here.
                txtTotalDinero.Text = (.ImporteInicial + .VendidoEfectivo + .Ingresado - .Retirado).ToString("C")

            End With
        End If
    End Sub

    Private Sub CargaVentasPago()
        Dim proxy As New WS_PuntoVenta.WS_PuntoVentaSoapClient
        AddHandler proxy.GetVentasPagoGetCompleted, AddressOf GetVentasPagoGetCompleted
        ' The shift key comes from ModXML.Corte, not from the GetVtaCortes reply, so this query
        ' does not depend on that call finishing.
        proxy.GetVentasPagoGetAsync(ModXML.Corte.CveCorte, App.UsuarioActual.CveEmpresa)
    End Sub
    Public Sub GetVentasPagoGetCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetVentasPagoGetCompletedEventArgs)
        ' On a failed call or a null or empty result the grid and its total stay blank rather than
        ' showing zero.
        If result.Error Is Nothing AndAlso result.Result IsNot Nothing AndAlso result.Result.Count > 0 Then
            Me.dgVentasPago.ItemsSource = result.Result
            ' The sum starts at zero, e.g. amounts 150.5 and 49.5 give 200 formatted as currency.
            Dim total As Double
            For i As Integer = 0 To result.Result.Count - 1
                total += result.Result.Item(i).Importe
            Next
            txtTotalVentaPago.Text = total.ToString("C")
        End If
    End Sub

    Private Sub CargaEntradas()
        Dim proxy As New WS_PuntoVenta.WS_PuntoVentaSoapClient
        AddHandler proxy.GetVta_MovimientosCajasCompleted, AddressOf GetVta_MovimientosCajasCompletedEntradas
        '- Tipo: Tipo de Movimiento (1 Entrada ó 0 Salida)
        proxy.GetVta_MovimientosCajasAsync(ModXML.Corte.CveCorte, 1)
    End Sub
    Public Sub GetVta_MovimientosCajasCompletedEntradas(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetVta_MovimientosCajasCompletedEventArgs)
        ' As with payments, a failed or empty reply leaves the grid and total blank.
        If result.Error Is Nothing AndAlso result.Result IsNot Nothing AndAlso result.Result.Count > 0 Then
            Me.dgEntradas.ItemsSource = result.Result
            Dim total As Double
            For i As Integer = 0 To result.Result.Count - 1
                total += result.Result.Item(i).Importe
            Next
            txtTotalEntradas.Text = total.ToString("C")
        End If
    End Sub

    Private Sub CargaSalidas()
        Dim proxy As New WS_PuntoVenta.WS_PuntoVentaSoapClient
        ' Entries and withdrawals use separate proxies because both use the same completion event;
        ' a shared proxy would run both handlers on each reply.
        AddHandler proxy.GetVta_MovimientosCajasCompleted, AddressOf GetVta_MovimientosCajasCompletedSalidas
        '- Tipo: Tipo de Movimiento (1 Entrada ó 0 Salida)
        proxy.GetVta_MovimientosCajasAsync(ModXML.Corte.CveCorte, 0)
    End Sub
    Public Sub GetVta_MovimientosCajasCompletedSalidas(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetVta_MovimientosCajasCompletedEventArgs)
        If result.Error Is Nothing AndAlso result.Result IsNot Nothing AndAlso result.Result.Count > 0 Then
            Me.dgSalidas.ItemsSource = result.Result
            Dim total As Double
            For i As Integer = 0 To result.Result.Count - 1
                total += result.Result.Item(i).Importe
            Next
            txtTotalSalidas.Text = total.ToString("C")
        End If
    End Sub

End Class
