' Collects a split payment towards a fixed total. The constructor shows the total, then asks the
' point-of-sale web service for the payment methods, which fill the grid and the working list ls.
' The user enters a method key and then an amount, and each amount is added to that method's
' Importe. SumarTotales then recomputes what has been paid. Once the paid sum reaches the total,
' the list is exposed as MetodosPago and the window closes with a true result; Escape closes it
' with false.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media.Animation

Imports System.Windows.Controls.Primitives
Imports System.Windows.Printing

Partial Public Class windowMetodoPago
    Inherits ChildWindow

    ''' <summary>
    ''' Assigned only when the payment is complete, so callers should read it only after a true
    ''' DialogResult.
    ''' </summary>
    Public MetodosPago As ObjectModel.ObservableCollection(Of WS_PuntoVenta.ClsMetodosPagoWS)
    ''' <summary>
    ''' Working list of methods and their accumulated amounts, replaced by the service result once
    ''' it arrives.
    ''' </summary>
    Public ls As New ObjectModel.ObservableCollection(Of WS_PuntoVenta.ClsMetodosPagoWS)

    Public Total As Double
    Public Pagado As Double
    Public Resta As Double
    Public Cambio As Double

    Sub New(ByVal Total_ As Double)

        ' This call is required by the designer.
        InitializeComponent()

        Total = Total_

        txtTotal.Text = Total.ToString("C")
        ' Before any payment, the amount still owed equals the full total.
        txtResta.Text = Total.ToString("C")

        Dim ws = New WS_PuntoVenta.WS_PuntoVentaSoapClient
        AddHandler ws.GetMetodosPagosCompleted, AddressOf MetodosPagosCompletado
        ' Asynchronous call: keys typed before the reply arrives are looked up in an empty list
        ' and reported invalid.
        ws.GetMetodosPagosAsync()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub windowMetodoPago_GotFocus(sender As Object, e As System.Windows.RoutedEventArgs) Handles Me.GotFocus
        If txtCveMetodoPago.Text = "" Then
            txtCveMetodoPago.Focus()
        End If
    End Sub

    Private Sub txtCveMetodoPago_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCveMetodoPago.KeyUp
        Select Case e.Key
            Case Key.Enter, Key.Down
                Try
                    ' The key must match CveMetodoPago exactly; First throws when nothing matches,
                    ' which sends control to the invalid-method branch.
                    txtMetodoPagoSeleccionado.Text = (From item In ls Where item.CveMetodoPago = txtCveMetodoPago.Text).First.MetodoPago
                    txtImporte.Focus()
                    ' Prefills the amount with whatever is still owed, so pressing Enter again
                    ' settles the rest with this method.
                    txtImporte.Text = txtResta.Text
                Catch ex As Exception
                    txtMetodoPagoSeleccionado.Text = "METODO DE PAGO INVALIDO"
                    txtCveMetodoPago.Text = ""
                End Try
            Case Key.Escape
                Me.DialogResult = False
        End Select
    End Sub

    Private Sub txtImporte_KeyUp(sender As Object, e As KeyEventArgs) Handles txtImporte.KeyUp
        Select Case e.Key
            Case Key.Enter
                ' An amount that is not a number stays in the box to be corrected.
                If Not IsNumeric(txtImporte.Text) Then Exit Select
                txtMetodoPagoSeleccionado.Text = String.Format("{0} : {1}", txtMetodoPagoSeleccionado.Text, txtImporte.Text)
                ' Reads the method key before it is cleared below; entering the same key twice
                ' adds both amounts to that method.
                ls(ls.IndexOf((From item In ls Where item.CveMetodoPago = txtCveMetodoPago.Text).First)).Importe += CDbl(txtImporte.Text)

                ' Clearing and reassigning ItemsSource makes the grid rebind so the changed
                ' Importe values show.
                dgMetodosPago.ItemsSource = ""
                dgMetodosPago.ItemsSource = ls

                txtCveMetodoPago.Text = ""
                txtCveMetodoPago.Focus()

                txtImporte.Text = ""

                ' Example: total 100, then 60 cash leaves 40 owed; then 50 by card gives 110 paid,
                ' 10 change, and the window closes.
                If SumarTotales() = True Then
                    MetodosPago = ls
                    Me.DialogResult = True
                End If

            Case Key.Escape
                Me.DialogResult = False
            Case Key.Delete
                txtImporte.Text = ""
                txtCveMetodoPago.Text = ""
                txtCveMetodoPago.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Sums every Importe from zero on each call, so repeated calls do not double-count.
    ''' </summary>
    Protected Function SumarTotales() As Boolean

        'pagado
        Pagado = 0

        For Each item In ls
            Pagado += item.Importe
        Next
        txtPagado.Text = Pagado.ToString("C")

        'Para ver si está completa la forma de pago
        If Pagado >= Total Then
            'ya se pagó el total
            Cambio = Pagado - Total
            Resta = 0
            txtCambio.Text = Cambio.ToString("C")
            Return True
        Else
            'falta pagar
            Resta = Total - Pagado
            txtResta.Text = Resta.ToString("C")
            Return False
        End If

    End Function

    Public Sub MetodosPagosCompletado(sender As Object, result As WS_PuntoVenta.GetMetodosPagosCompletedEventArgs)
        ' If the call fails or returns no methods, ls stays empty and every key is reported invalid.
        If result.Error Is Nothing AndAlso result.Result.Count > 0 Then
            dgMetodosPago.ItemsSource = result.Result
            ls = result.Result
        Else

        End If
        txtCveMetodoPago.Focus()
    End Sub
End Class
