' A price-lookup dialog that sends the typed text to the point-of-sale web service as a product
' code. A hit fills the detail fields with code, description, price and offer. If the code search
' finds nothing, its handler resends the text as a description search, and the matches fill a
' grid. Enter on a grid row stores that row's code in Codigo_ and closes with DialogResult True.
' Escape in the search box closes with False.
Imports System.Windows.Controls
Imports System.Windows.Input
Partial Public Class windowConsultaPrecios
    Inherits ChildWindow
    ''' <summary>
    ''' Holds the raw typed text. The fallback description search reuses it, and grid Enter
    ''' overwrites it with the chosen row's code.
    ''' </summary>
    Public Codigo_ As String = ""
    ''' <summary>
    ''' Index into Resultado.Result. The keyboard and mouse handlers keep it matched to the grid
    ''' selection.
    ''' </summary>
    Dim Index_ As Integer
    ''' <summary>
    ''' Last successful description search. Grid Enter reads the chosen code from it.
    ''' </summary>
    Dim Resultado As PV6.WS_PuntoVenta.GetProductosServiciosCompletedEventArgs
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub txtProductoServicio_KeyUp(sender As System.Object, e As System.Windows.Input.KeyEventArgs) Handles txtProductoServicio.KeyUp
        ' Only Enter and Escape act here; the other listed keys do nothing.
        Select Case e.Key
            Case Key.Enter
                BuscarProducto(txtProductoServicio.Text)
            Case Key.Up
            Case Key.Down
            Case Key.Subtract
            Case Key.Add
            Case Key.Escape
                Me.DialogResult = False

        End Select

    End Sub

    ''' <summary>
    ''' Returns the caret to the search box only while the box is empty.
    ''' </summary>
    Private Sub windowConsultaPrecios_GotFocus(sender As Object, e As System.Windows.RoutedEventArgs) Handles Me.GotFocus
        If Me.txtProductoServicio.Text = "" Then
            Me.txtProductoServicio.Focus()
        End If
    End Sub

    Private Sub BuscarProducto(ByVal Codigo As String)
        Codigo_ = Codigo
        ' Whitespace-only input sends no request and leaves the screen unchanged.
        If Codigo_.Trim <> "" Then
            Dim wsPuntoVenta As New PV6.WS_PuntoVenta.WS_PuntoVentaSoapClient
            AddHandler wsPuntoVenta.GetProductosServiciosCompleted, AddressOf ProductosServiciosCodigoCompletado
            ' The code goes in the third argument with "-1" in the fourth; the fallback call swaps
            ' them. A new client is made per search.
            wsPuntoVenta.GetProductosServiciosAsync(-1, -1, Codigo_.Trim, "-1", App.UsuarioActual.CveEmpresa, App.UsuarioActual.CveSucursal)
        End If
    End Sub
    Public Sub ProductosServiciosCodigoCompletado(ByVal sender As System.Object, ByVal result As PV6.WS_PuntoVenta.GetProductosServiciosCompletedEventArgs)
        ' An error, a null result or an empty list all lead to the description search.
        If result.Error Is Nothing AndAlso Not result.Result Is Nothing AndAlso result.Result.Count > 0 Then
            Dim nvo As New ClsPV.ClsVentaDetalle
            With nvo
                ' Only the first match is shown.
                .CvePS = result.Result(0).CvePS
                .CveUnidadMedida = result.Result(0).CveUnidadMedida
                .Cantidad = 1
                .Codigo = result.Result(0).Codigo
                .PS = result.Result(0).PS
                .PU = result.Result(0).Precio
                .Oferta = result.Result(0).Oferta
                ' For example, price 100 and offer 90 give a discount of 10.
                .Descuento = .PU - .Oferta
                .Total = .Oferta * .Cantidad
                .IVA = result.Result(0).IVA
                .Observaciones = ""
                .CveSubProyecto = -1
                ' IVA arrives as a percentage, and the tax already inside the offer is extracted:
                ' offer 116 at 16 gives 0.16, then 116 / 1.16 = 100, times 0.16 = 16.
                If .IVA > 0 Then
                    .IVA = .IVA / 100
                    .IVA = (.Oferta / (1 + .IVA)) * .IVA
                Else
                    .IVA = 0
                End If
            End With

            txtCodigo.Text = nvo.Codigo
            txtDescripcion.Text = nvo.PS
            txtPrecio.Text = nvo.PU.ToString("C")
            txtOferta.Text = nvo.Oferta.ToString("C")


            ' Hides the grid, shows the detail panel and clears the box for the next entry.
            dgProductosServicios.Visibility = Windows.Visibility.Collapsed
            ProductoServicio.Visibility = Windows.Visibility.Visible
            txtProductoServicio.Text = ""

        Else
            Dim wsPuntoVenta As New PV6.WS_PuntoVenta.WS_PuntoVentaSoapClient
            AddHandler wsPuntoVenta.GetProductosServiciosCompleted, AddressOf ProductosServiciosPSCompletado
            wsPuntoVenta.GetProductosServiciosAsync(-1, -1, "-1", Codigo_.Trim, App.UsuarioActual.CveEmpresa, App.UsuarioActual.CveSucursal)
        End If
    End Sub
    Public Sub ProductosServiciosPSCompletado(ByVal sender As System.Object, ByVal result As PV6.WS_PuntoVenta.GetProductosServiciosCompletedEventArgs)
        If result.Error Is Nothing AndAlso Not result.Result Is Nothing AndAlso result.Result.Count > 0 Then
            dgProductosServicios.ItemsSource = result.Result
            Resultado = result
            dgProductosServicios.Visibility = Windows.Visibility.Visible
            ProductoServicio.Visibility = Windows.Visibility.Collapsed
            ' Selecting row 0 and resetting Index_ makes Enter pick the first row if the user
            ' never moves.
            dgProductosServicios.Focus()

            dgProductosServicios.SelectedIndex = 0
            Index_ = 0
        Else
            ' Both searches came back empty. The grid and panel keep their previous state.
            lblMensaje.Text = "PRODUCTO NO ENCONTRADO"
            txtProductoServicio.Text = ""
        End If

    End Sub

    Private Sub dgProductosServicios_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles dgProductosServicios.CurrentCellChanged
    End Sub

    Private Sub dgProductosServicios_KeyUp(sender As System.Object, e As System.Windows.Input.KeyEventArgs) Handles dgProductosServicios.KeyUp
        Select Case e.Key
            Case Key.Enter
                ' Enter moves the selection down before KeyUp, so Index_ holds the row picked:
                ' set to 0 by a new list, then by Up, Down or a click. The caller reads Codigo_
                ' after DialogResult True.
                Codigo_ = Resultado.Result(Index_).Codigo
                Me.DialogResult = True
            Case Key.Subtract
            Case Key.Add
            Case Key.Escape
                ' Escape clears the grid and refocuses the search box, but the dialog stays open.
                dgProductosServicios.ItemsSource = ""
                txtProductoServicio.Text = ""
                txtProductoServicio.Focus()
            Case Key.S
            Case Key.A
            Case Key.B
            Case Key.C
            Case Key.D
            Case Key.E
            Case Key.Right
            Case Key.Left
            Case Key.Up, Key.Down
                Index_ = dgProductosServicios.SelectedIndex
        End Select
    End Sub

    Private Sub dgProductosServicios_MouseLeftButtonUp(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles dgProductosServicios.MouseLeftButtonUp
        Index_ = dgProductosServicios.SelectedIndex
    End Sub
End Class
