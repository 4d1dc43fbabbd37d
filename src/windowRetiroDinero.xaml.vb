' A dialog that captures a cash drawer movement (a withdrawal when the type is 0, otherwise a
' deposit) into MovimientoCaja, which the caller reads once DialogResult is True. The constructor
' fills the cut, user and type. Loading the dialog requests the cut totals from the web service
' asynchronously, and the reply sets the cash on hand. Accepting validates the amount and, for
' withdrawals only, checks it against that cash.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media.Animation
Imports System
Imports System.Windows.Controls.Primitives
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.Windows.Browser
Imports PV6.WS_PuntoVenta

Partial Public Class windowRetiroDinero
    Inherits ChildWindow

    Dim proxy As New WS_PuntoVentaSoapClient
    Public MovimientoCaja As New ClsPV.ClsMovimientoCaja
    Dim ImporteEnCaja As Double   'Importe Que se Encuentra en la caja
    Public Sub New(ByVal CveUsuario As Integer, ByVal TipoMovimiento_ As Integer)
        ' This call is required by Designer.
        InitializeComponent()
        MovimientoCaja.CveCorte = Corte.CveCorte
        MovimientoCaja.CveUsuario = CveUsuario
        MovimientoCaja.TipoMovimiento = TipoMovimiento_
        ' Add any initialization after the InitializeComponent() call.


    End Sub
    Private Sub windowRetiroDinero_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        ' Type 0 is shown as a withdrawal, and any other value as a deposit.
        If MovimientoCaja.TipoMovimiento = 0 Then
            txtTipoEntradaSalida.Text = "RETIRO DE DINERO"
        Else
            txtTipoEntradaSalida.Text = "INGRESO DE DINERO"
        End If

        ' The handler is attached before the async call starts so that the completion event
        ' reaches VtaCortesCompleted.
        proxy = New WS_PuntoVentaSoapClient
        AddHandler proxy.GetVtaCortesCompleted, AddressOf VtaCortesCompleted
        proxy.GetVtaCortesAsync("-1", "-1", App.UsuarioActual.CveUsuario, App.UsuarioActual.Empresa.CveEmpresa, 0)

    End Sub
    Public Sub VtaCortesCompleted(ByVal sender As Object, ByVal result As GetVtaCortesCompletedEventArgs)
        ' With a failed call or no rows returned, ImporteEnCaja stays at 0 and focus is not moved to
        ' the amount.
        If result.Error Is Nothing AndAlso result.Result.Count > 0 Then
            With result.Result(0)
                ' Cash on hand is the opening amount plus cash sales plus deposits minus
                ' withdrawals. For example, 500 + 300 + 50 - 200 = 650.
                ImporteEnCaja = .ImporteInicial + .VendidoEfectivo + .Ingresado - .Retirado
            End With
            txtImporte.Focus()
        Else

        End If
    End Sub
    Private Sub txtImporte_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtImporte.KeyUp

        Select Case e.Key
            Case Input.Key.Tab
                txtDescripcion.Focus()
            Case Input.Key.Enter
                txtDescripcion.Focus()
            ' Escape closes the dialog with the same result as Salir.
            Case Input.Key.Escape
                Me.DialogResult = False
            Case Else

        End Select

    End Sub
    Private Sub txtDescripcion_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtDescripcion.KeyUp
        Select Case e.Key
            Case Input.Key.Enter
                ' Enter in the description submits the form, the same as the accept button.
                IngresarMovimiento()
            Case Input.Key.Up
                txtImporte.Focus()
            Case Input.Key.Escape
                Salir()
        End Select
    End Sub
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnAceptar.Click
        IngresarMovimiento()
    End Sub
    Protected Sub IngresarMovimiento()
        ' Only a withdrawal is held to the cash in the drawer. Until the service replies,
        ' ImporteEnCaja is still 0, so the limit check compares against zero.
        If IsValid() AndAlso MovimientoCaja.TipoMovimiento = 0 AndAlso txtImporte.Text > ImporteEnCaja Then
            MessageBox.Show("Supera el Monto Total en Caja que debe ser: " & ImporteEnCaja.ToString("C"))
        ElseIf IsValid() Then
            ' The text is converted implicitly to Double. IsValid has already confirmed it parses
            ' as a whole number.
            MovimientoCaja.Importe = txtImporte.Text
            MovimientoCaja.Descripcion = txtDescripcion.Text
            Me.DialogResult = True
        End If

    End Sub
    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnCancelar.Click
        Salir()
    End Sub
    Protected Sub Salir()
        Me.DialogResult = False
    End Sub

    Public Function IsValid() As Boolean

        ' Only whole numbers within the Int32 range pass, so "12.50" or empty text makes accept do
        ' nothing.
        Dim num As Integer
        If Int32.TryParse(txtImporte.Text, num) Then Return True
        Return False
    End Function
End Class
