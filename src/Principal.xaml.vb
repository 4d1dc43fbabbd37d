' Runs the main point-of-sale screen: a code typed in the search box and confirmed with Enter is
' looked up through the asynchronous SOAP proxy, and a single match becomes a new line in
' Articulos or raises the quantity of the last line. SumarTotales rebuilds the subtotal, tax,
' discount and total boxes from those lines. When the payment window is accepted, FinalizarVenta
' sends a sale built from those boxes. Function keys open permission-gated windows for editing
' grid columns, withdrawing cash and closing the shift, and each window reports back through its
' Closed handler. After a sale is saved, its lines and totals are copied into fields and printed
' as a paged ticket.
Imports System.Collections.ObjectModel
Imports PV6.WS_PuntoVenta
Imports System.Windows.Printing
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media


Partial Public Class Principal : Inherits UserControl

    Dim proxy As New WS_PuntoVentaSoapClient
    Dim printDoc As New PrintDocument
    ''' <summary>
    ''' Snapshot of the last saved sale's lines, read by printDoc_PrintPage after Articulos has
    ''' already been emptied.
    ''' </summary>
    Private items As New ObservableCollection(Of ClsVentaDetalleWS)
    Private SubTotalTicket As Double
    Private IVATicket As Double
    Private TotalTicket As Double
    ''' <summary>
    ''' Position of the next line to print. It persists between PrintPage calls, so each new page
    ''' starts where the previous page stopped.
    ''' </summary>
    Private itemIndex As Integer = 0
    Dim window As Window
    Private ProductoServicioBusqueda As String
    ''' <summary>
    ''' Grid row last reached with the arrow keys, reused when Enter starts an edit.
    ''' </summary>
    Private Index_ As Integer

    ''' <summary>
    ''' Fills the header labels from the logged-in user's company. The print handler is attached
    ''' only once, here, so every later Print call reuses the same handler and the snapshot fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        lblEmpresa.Text = App.UsuarioActual.Empresa.EmpresaMember
        lblDireccion.Text = App.UsuarioActual.Empresa.Direccion
        lblEstado.Text = String.Format("{0}, {1}", App.UsuarioActual.Empresa.Ciudad, App.UsuarioActual.Empresa.Estado)
        lblRFC.Text = App.UsuarioActual.Empresa.RFC
        lblTelefono.Text = App.UsuarioActual.Empresa.Telefono

        AddHandler printDoc.PrintPage, AddressOf Me.printDoc_PrintPage

    End Sub

    ''' <summary>
    ''' Lines of the sale in progress. The grid is bound to this collection, and SumarTotales and
    ''' FinalizarVenta read it.
    ''' </summary>
    Public Articulos As New ObservableCollection(Of ClsVentaDetalleWS)


#Region "Impresion"
    ''' <summary>
    ''' Builds one ticket page per call. Lines are added until the next one would overflow the
    ''' printable height, and then HasMorePages asks for another call that resumes at itemIndex.
    ''' </summary>
    Private Sub printDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim ticket As New Impresion
        ticket.lblSubTotal.Text = SubTotalTicket.ToString
        ticket.lblIVA.Text = IVATicket.ToString
        ticket.lblTotal.Text = TotalTicket.ToString

        ' Only the first page shows the header. Later pages start with itemIndex above zero, so
        ' the header is collapsed.
        If itemIndex > 0 Then
            ticket.Encabezado.Height = 1
            ticket.Encabezado.Visibility = Visibility.Collapsed
        End If

        While itemIndex < items.Count
            Dim itemElement = CType(ticket.ProductosServicios.ItemTemplate.LoadContent(), FrameworkElement)
            itemElement.DataContext = items(itemIndex)

            itemElement.Measure(New Size(e.PrintableArea.Width, Double.PositiveInfinity))

            ' The candidate line's height is added to the ticket's last measured height to test
            ' whether the line still fits before it is added.
            Dim futureHeight As Double = itemElement.DesiredSize.Height + ticket.DesiredSize.Height

            If futureHeight > e.PrintableArea.Height Then
                e.HasMorePages = True
                Exit While
            End If

            ticket.ProductosServicios.Items.Add(itemElement)
            ' The ticket is measured again after each added line, so the next fit test starts from
            ' the grown height.
            ticket.Measure(New Size(e.PrintableArea.Width, Double.PositiveInfinity))

            itemIndex += 1
        End While
        e.PageVisual = ticket

    End Sub
#End Region

#Region "Teclas Presionadas"

    Private Sub Principal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Input.KeyEventArgs) Handles Me.KeyDown
        ' Any key clears the previous status message before the key is dispatched.
        lblMensaje.Text = ""
        TeclaPresionada(sender, e)
    End Sub

    Private Sub Principal_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded

        ' The grid starts with the plain brushes, outside edit mode.
        dgModificado()
        txtProductoServicio.Focus()

    End Sub

    Private Sub txtProductoServicio_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Input.KeyEventArgs) Handles txtProductoServicio.KeyUp

    End Sub
#End Region

#Region "Main Teclas Presionadas"

    ''' <summary>
    ''' Evento que se dispara cuando el usuario presiona alguna tecla
    ''' </summary>
    Private Sub TeclaPresionada(ByVal sender As Object, ByVal e As System.Windows.Input.KeyEventArgs)
        Select Case e.Key
            Case Key.Enter
                ' Enter can also bubble up from the grid. The search box is emptied after every
                ' lookup, so that Enter usually ends in BuscarProducto's blank-code check and does
                ' nothing.
                BuscarProducto(txtProductoServicio.Text, "-1")
            Case Key.F1

                btnF1_Click(sender, e)
            Case Key.F2
                btnF2_Click(sender, e)
            Case Key.F7
                btnF7_Click(sender, e)
            Case Key.F8
                btnF8_Click(sender, e)
            Case Key.F9
                btnF9_Click(sender, e)
            Case Key.F10
                btnF10_Click(sender, e)
            Case Key.F11
                btnF11_Click(sender, e)
            Case Key.F12
                btnF12_Click(sender, e)

            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' A blank or whitespace code is ignored. Otherwise a fresh proxy is created, the completion
    ''' handler is attached to it, and the lookup runs asynchronously, so the line is added later in
    ''' ProductosServiciosCompletado.
    ''' </summary>
    Private Sub BuscarProducto(Codigo As String, PS As String)

        If Codigo.Trim <> "" Then

            proxy = New WS_PuntoVentaSoapClient
            AddHandler proxy.GetProductosServiciosCompleted, AddressOf ProductosServiciosCompletado
            proxy.GetProductosServiciosAsync(-1, -1, Codigo.Trim, PS.Trim, App.UsuarioActual.CveEmpresa, App.UsuarioActual.CveSucursal)
            ProductoServicioBusqueda = ""
        End If
    End Sub
    Private Sub btnF1_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnF1.Click

    End Sub
    Private Sub btnF2_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnF2.Click
        MetodosPago()
    End Sub

    ''' <summary>
    ''' F6 has no key mapping in TeclaPresionada, so the price query opens only through this button.
    ''' </summary>
    Private Sub btnF6_Click(sender As Object, e As RoutedEventArgs) Handles btnF6.Click
        ConsultaPrecios()
    End Sub
    Private Sub btnF7_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnF7.Click
        Permiso(63)
    End Sub

    Private Sub btnF8_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnF8.Click
        Permiso(64)
    End Sub

    Private Sub btnF9_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnF9.Click

    End Sub

    ''' <summary>
    ''' F10 and F11 share process 65 and pass movement type 1 or 0 through the permission window.
    ''' </summary>
    Private Sub btnF10_Click(sender As Object, e As RoutedEventArgs) Handles btnF10.Click
        Permiso(65, 1)
    End Sub

    Private Sub btnF11_Click(sender As Object, e As RoutedEventArgs) Handles btnF11.Click
        Permiso(65, 0)
    End Sub
    Private Sub btnF12_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnF12.Click
        Permiso(66)

    End Sub
#End Region

#Region "Metodos Llamar ventanas"

    Private Sub MetodosPago()
        ' The payment window receives the total as shown in the box, in currency format.
        Dim MetodoPago As New windowMetodoPago(txtTotal.Text)
        AddHandler MetodoPago.Closed, AddressOf popupMetodoPago_Closed
        MetodoPago.Show()
    End Sub

    Private Sub ConsultaPrecios()
        Dim Consulta As New windowConsultaPrecios
        AddHandler Consulta.Closed, AddressOf popupConsultaPrecios_Closed
        Consulta.Show()
    End Sub

    ''' <summary>
    ''' Every gated action goes through windowPermiso first, and the action itself runs in
    ''' popupPermiso_Closed only when access is authorized.
    ''' </summary>
    Private Sub Permiso(ByVal CveProceso As Integer, Optional TipoMovimiento As Integer = -1)
        Dim VentanaPermiso As New windowPermiso(CveProceso, TipoMovimiento)
        AddHandler VentanaPermiso.Closed, AddressOf popupPermiso_Closed
        VentanaPermiso.Show()
    End Sub
#End Region

#Region "Eventos Regreso de ventanas"
    Private Sub popupPermiso_Closed(sender As Object, e As EventArgs)
        Dim Permiso As windowPermiso = CType(sender, windowPermiso)
        If Permiso.Autorizado_ Then
            Select Case Permiso.CveProceso_
                Case 63
                    ' Process 63 unlocks grid column 0 and process 64 unlocks column 4. The
                    ' magenta brushes mark edit mode until Escape in the grid calls
                    ' ActualizarDGArticulos, which locks both columns again.
                    dgArticulos.Columns(0).IsReadOnly = False
                    dgModificando()
                Case 64
                    dgArticulos.Columns(4).IsReadOnly = False
                    dgModificando()
                Case 65

                    ' F10 and F11 both open the withdrawal window. They differ only in the movement
                    ' type passed through the permission window.
                    Dim Retiro As New windowRetiroDinero(Permiso.CveUsuario_, Permiso.TipoMovimiento_)
                    AddHandler Retiro.Closed, AddressOf popupRetiroDinero_Closed
                    Retiro.Show()
                Case 66
                    Dim Corte As New windowCerrarTurno
                    AddHandler Corte.Closed, AddressOf popupCorteTurno_Closed
                    Corte.Show()
            End Select
            ' After any authorized action the grid takes focus with its last line selected, ready
            ' for arrow-key editing.
            dgArticulos.Focus()
            dgArticulos.SelectedIndex = Articulos.Count - 1
        Else
            lblMensaje.Text = "NO AUTORIZADO"
        End If
    End Sub

    Private Sub dgModificando()
        dgArticulos.Background = New SolidColorBrush(Colors.Magenta)
        dgArticulos.AlternatingRowBackground = New SolidColorBrush(Colors.Magenta)
        dgArticulos.RowBackground = New SolidColorBrush(Colors.Magenta)
    End Sub

    Private Sub dgModificado()
        dgArticulos.Background = New SolidColorBrush()
        dgArticulos.AlternatingRowBackground = New SolidColorBrush()
        dgArticulos.RowBackground = New SolidColorBrush()
    End Sub

    Private Sub dgArticulos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgArticulos.KeyUp

        Select Case e.Key
            Case Key.Left, Key.Up, Key.Right, Key.Down
                ' The index is recorded on KeyUp, after the arrow key has moved the selection.
                Index_ = dgArticulos.SelectedIndex

            Case Key.Enter

                ' Reselects the row last reached with the arrows, so the edit begins on that row.
                dgArticulos.SelectedIndex = Index_
                dgArticulos.BeginEdit()

            Case Key.Escape
                ' Escape ends editing: it recalculates the lines, locks the columns, restores the
                ' colors and returns focus to the search box.
                ActualizarDGArticulos()
                txtProductoServicio.Focus()
        End Select
    End Sub

    Private Sub popupMetodoPago_Closed(ByVal sender As Object, ByVal e As EventArgs)
        Dim MetodoPago As windowMetodoPago = CType(sender, windowMetodoPago)
        ' Only an accepted payment finishes the sale. A cancelled window leaves the lines in
        ' place.
        If MetodoPago.DialogResult = True Then
            FinalizarVenta(MetodoPago.MetodosPago)
        ElseIf MetodoPago.DialogResult = False Then

        End If
    End Sub

    Private Sub popupConsultaPrecios_Closed(sender As Object, e As EventArgs)
        Dim Consulta As windowConsultaPrecios = CType(sender, windowConsultaPrecios)
        ' The chosen code is searched like a typed one. If the window closes without a code,
        ' BuscarProducto receives a blank code and ignores it.
        BuscarProducto(Consulta.Codigo_, "")
        txtProductoServicio.Focus()
    End Sub

    Private Sub popupRetiroDinero_Closed(ByVal sender As Object, ByVal e As EventArgs)
        Dim Retiro As windowRetiroDinero = CType(sender, windowRetiroDinero)
        ' The withdrawal is recorded only when the window is accepted. Its completion message
        ' arrives later in Vta_MovimientosCajasCompletado.
        If Retiro.DialogResult = True Then
            proxy = New WS_PuntoVentaSoapClient
            AddHandler proxy.AddVta_MovimientosCajasCompleted, AddressOf Vta_MovimientosCajasCompletado
            proxy.AddVta_MovimientosCajasAsync(Retiro.MovimientoCaja.CveCorte, Retiro.MovimientoCaja.CveUsuario, Retiro.MovimientoCaja.Importe, Retiro.MovimientoCaja.Descripcion, Retiro.MovimientoCaja.TipoMovimiento)

        End If
        txtProductoServicio.Focus()
    End Sub


    Private Sub popupCorteTurno_Closed(ByVal sender As Object, ByVal e As EventArgs)
        Dim Corte As windowCerrarTurno = CType(sender, windowCerrarTurno)
        If Corte.DialogResult = True Then
            proxy = New WS_PuntoVentaSoapClient
            AddHandler proxy.UpdateFinalizadoVtaCortesCompleted, AddressOf VtaCortesUpdateFinalizadoCompletado
            ' The cut is marked finished asynchronously while the start-of-cut page is shown at
            ' once. The outcome text comes later from VtaCortesUpdateFinalizadoCompletado.
            proxy.UpdateFinalizadoVtaCortesAsync(ModXML.Corte.CveCorte, App.UsuarioActual.CveEmpresa)
            frmInicioCorte.Visibility = Visibility.Visible
            frmInicioCorte.Navigate(New Uri("/InicioCorte.xaml", UriKind.Relative))
        End If
    End Sub

    Public Sub VtaCortesUpdateFinalizadoCompletado(ByVal sender As Object, result As UpdateFinalizadoVtaCortesCompletedEventArgs)
        If result.Error IsNot Nothing Then
            lblMensaje.Text = result.Error.Message
        ElseIf result.Result Then
            lblMensaje.Text = "CORTE TURNO REALIZADO CORRECTAMENTE"
        Else
            lblMensaje.Text = "CORTE TURNO NO REALIZADO"
        End If
    End Sub

    Public Sub Vta_MovimientosCajasCompletado(ByVal sender As Object, result As AddVta_MovimientosCajasCompletedEventArgs)
        If result.Error IsNot Nothing Then
            lblMensaje.Text = result.Error.Message
        ElseIf result.Result > 0 Then
            lblMensaje.Text = "RETIRO DE DINERO INGRESADO CORRECTAMENTE"
        Else
            lblMensaje.Text = "RETIRO DE DINERO NO INGRESADO"
        End If
    End Sub
#End Region

#Region "Finalizar Venta"

    Private Sub FinalizarVenta(MetodoPago As ObservableCollection(Of ClsMetodosPagoWS))
        ' Document type, customer, currency, exchange rate and payment method are fixed values
        ' here. The chosen payment methods travel separately in MetodoPago.
        Dim Venta As New ClsVentaWS()

        With Venta
            .TipoDocto = "Rem"
            .FolioFact = -1
            .CveCliente = 3530
            ' The amounts come from the boxes that SumarTotales fills, so the totals must be
            ' recalculated before payment is opened.
            .SubTotal = txtSubTotal.Text
            .Descuento = txtDescuento.Text
            .IVA = txtIVA.Text
            .Total = txtTotal.Text
            .CveMoneda = 1
            .TipoCambio = 1
            .CveMetodoPago = 1
            .Fecha = Now
            .MotivoDescuento = ""
            .Observaciones = "Punto de Venta"
            .CveSucursalEjecucion = App.UsuarioActual.CveSucursal
            .Alfa1 = ""
            .Alfa2 = ""
            .Alfa3 = ""
            .Fech1 = "-1"
            .Fech2 = "-1"
            .Fech3 = "-1"
            .CveUsuario = App.UsuarioActual.CveUsuario
            .CveCorte = ModXML.Corte.CveCorte
            .CveEmpresa = App.UsuarioActual.CveEmpresa
        End With

        ' The detail sent is whatever the grid is bound to, which is Articulos after any search or
        ' update.
        Venta.Detalle = dgArticulos.ItemsSource
        Venta.MetodoPago = MetodoPago
        proxy = New WS_PuntoVentaSoapClient
        AddHandler proxy.AddVentaCompleted, AddressOf AddVentaCompletado
        proxy.AddVentaAsync(Venta)

    End Sub
#End Region

    Public Sub ProductosServiciosCompletado(ByVal sender As Object, ByVal result As GetProductosServiciosCompletedEventArgs)

        ' Exactly one match counts as found. A failed call, zero matches and several matches fall
        ' through to "not found".
        If result.Error Is Nothing AndAlso Not result.Result Is Nothing AndAlso result.Result.Count = 1 Then
            ' Example: PU 100 and Oferta 80 give PrecioFinal 80, Descuento 20 and Total 80. An
            ' Oferta of 0 means no offer, so PrecioFinal equals PU.
            Dim Detalle As New ClsVentaDetalleWS()
            With Detalle
                .CvePS = result.Result(0).CvePS
                .CveUnidadMedida = result.Result(0).CveUnidadMedida
                .Cantidad = 1
                .Codigo = result.Result(0).Codigo
                .PS = result.Result(0).PS
                .PU = result.Result(0).Precio
                .Oferta = result.Result(0).Oferta
                If .Oferta = 0 Then
                    .PrecioFinal = .PU
                Else
                    .PrecioFinal = .Oferta
                End If

                .Descuento = (.PU - .PrecioFinal) * .Cantidad
                .Total = .PrecioFinal * .Cantidad

                .IVA = result.Result(0).IVA
                .Observaciones = ""
                .CveSubProyecto = -1
                If .IVA > 0 Then
                    ' Tax arrives as a percentage and is stored as a fraction. It is extracted
                    ' from a tax-inclusive total: with 16, the line stores 0.16 and TotalIVA = 80
                    ' / 1.16 × 0.16 ≈ 11.03. At zero tax, TotalIVA keeps its default.
                    .IVA = .IVA / 100
                    .TotalIVA = (.Total / (1 + .IVA)) * .IVA
                End If

                lblProductoServicio.Text = String.Format("{0}, {1}", .PS, .PrecioFinal.ToString("C"))
            End With

            Dim Iguales As Boolean = False
            ' Only a repeat of the most recent line is merged, and the test compares that line's
            ' Codigo with the text still in the search box. A code scanned again after a different
            ' product becomes a new line.
            If Articulos.Count > 0 AndAlso Articulos(Articulos.Count - 1).Codigo = txtProductoServicio.Text.Trim Then
                Iguales = True
            End If

            If Not Iguales Then
                Articulos.Add(Detalle)
            Else
                ' The merged line keeps its own prices and IVA fraction. Only the quantity grows,
                ' and the amounts are rebuilt from it.
                With Articulos(Articulos.Count - 1)
                    .Cantidad += Detalle.Cantidad
                    .Total = .PrecioFinal * .Cantidad
                    If .IVA > 0 Then
                        .TotalIVA = (.Total / (1 + .IVA)) * .IVA
                    End If
                    .Descuento = (.PU - .PrecioFinal) * .Cantidad
                End With

            End If
            ' Detaching and reattaching the source makes the grid rebuild its rows, so a merged
            ' quantity is shown even though no item was added.
            dgArticulos.ItemsSource = ""
            dgArticulos.ItemsSource = Articulos
            SumarTotales()
        Else
            lblProductoServicio.Text = "PRODUCTO NO ENCONTRADO"
        End If

        ' These steps run whether or not a product was found: the box is cleared for the next scan
        ' and the grid layout is reapplied.
        txtProductoServicio.Text = ""
        dgArticulos.RowDetailsVisibilityMode = DataGridRowDetailsVisibilityMode.Collapsed

        dgArticulos.SelectedIndex = Articulos.Count - 1
        dgArticulos.GridLinesVisibility = DataGridGridLinesVisibility.None
        dgArticulos.VerticalContentAlignment = Windows.VerticalAlignment.Center
        dgArticulos.VerticalScrollBarVisibility = ScrollBarVisibility.Disabled
        dgArticulos.HorizontalScrollBarVisibility = ScrollBarVisibility.Disabled
    End Sub


    Public Sub AddVentaCompletado(ByVal sender As Object, result As AddVentaCompletedEventArgs)
        ' A sale that was not saved keeps its lines, so it can be paid again.
        If result.Error Is Nothing AndAlso result.Result Then

            ' The print fields are captured before the boxes are reset below; the lines are copied,
            ' since Articulos is cleared before the ticket prints.
            items = New ObservableCollection(Of ClsVentaDetalleWS)(Articulos)
            SubTotalTicket = txtSubTotal.Text
            IVATicket = txtIVA.Text
            TotalTicket = txtTotal.Text
            ' Printing restarts at the first line, so the first page again carries the header.
            itemIndex = 0

            ' The sale on screen is emptied before printing. The ticket reads only the snapshot
            ' fields set above.
            Articulos.Clear()

            dgArticulos.ItemsSource = ""

            lblProductoServicio.Text = ""
            txtProductoServicio.Focus()
            txtSubTotal.Text = "0"
            txtIVA.Text = "0"
            txtTotal.Text = "0"
            txtDescuento.Text = "0"
            ' Printed last: outside a user action an untrusted application's Print throws, and the
            ' saved sale must still leave the screen.
            printDoc.Print("Ticket")
        End If
    End Sub

    ''' <summary>
    ''' Recomputes every line after manual edits. A line with an offer has its final price forced
    ''' back to the offer. Example: quantity edited to 3 with PrecioFinal 80 and PU 100 gives Total
    ''' 240 and Descuento 60.
    ''' </summary>
    Protected Sub ActualizarDGArticulos()

        For I As Integer = 0 To Articulos.Count - 1
            With Articulos(I)
                If .PrecioFinal <> .Oferta And .Oferta > 0 Then
                    .PrecioFinal = .Oferta
                End If
                .Total = .PrecioFinal * .Cantidad
                If .IVA > 0 Then
                    .TotalIVA = (.Total / (1 + .IVA)) * .IVA
                End If

                .Descuento = (.PU - .PrecioFinal) * .Cantidad
            End With
        Next

        ' Both editable columns are locked again whichever permission opened them.
        dgArticulos.Columns(0).IsReadOnly = True
        dgArticulos.Columns(4).IsReadOnly = True

        dgArticulos.ItemsSource = ""
        dgArticulos.ItemsSource = Articulos
        SumarTotales()

        dgModificado()
    End Sub

    ''' <summary>
    ''' Sums in Decimal over all lines. The subtotal is each line's total minus its extracted tax,
    ''' for example 80 − 11.03 = 68.97. The results are written in currency format, and
    ''' FinalizarVenta and the ticket read the boxes in that format.
    ''' </summary>
    Protected Sub SumarTotales()


        Dim SubT As Decimal = 0
        Dim IVA As Decimal = 0
        Dim Tot As Decimal = 0
        Dim Desc As Decimal = 0

        For Each item As ClsVentaDetalleWS In Articulos
            SubT = SubT + item.Total - item.TotalIVA
            IVA = IVA + item.TotalIVA
            Tot = Tot + item.Total
            Desc = Desc + item.Descuento
            If item.PU <> item.Oferta Then

            End If
        Next

        ' With no lines, all four boxes show a zero amount in currency format.
        txtSubTotal.Text = SubT.ToString("C")
        txtIVA.Text = IVA.ToString("C")
        txtTotal.Text = Tot.ToString("C")
        txtDescuento.Text = Desc.ToString("C")

    End Sub

End Class
