Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Input
Imports System.Windows.Media.Animation

Partial Public Class InicioCorte
	Inherits UserControl

	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Opens a new corte only when the opening amount passes IsNumeric; otherwise the click returns
	''' without any message. The request sends the current local time, the amount, the user and
	''' company keys from App.UsuarioActual, and the description.
	''' </summary>
	Private Sub btnIniciarTurno_Click(sender As Object, e As RoutedEventArgs) Handles btnIniciarTurno.Click
		If Not IsNumeric(txtImporteInicial.Text) Then Exit Sub
		Dim _proxy As New WS_PuntoVenta.WS_PuntoVentaSoapClient
		AddHandler _proxy.AddVtaCortesCompleted, AddressOf AddVtaCortesCompleted
		_proxy.AddVtaCortesAsync(Now, CDec(txtImporteInicial.Text), App.UsuarioActual.CveUsuario, txtDescripcion.Text, App.UsuarioActual.CveEmpresa)
	End Sub
	''' <summary>
	''' A positive Result is stored as the key in the module-level Corte, so later pages can read
	''' it, before the main frame is shown. If there is no error but Result is zero or less, nothing
	''' happens and the user stays on this form.
	''' </summary>
	Public Sub AddVtaCortesCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.AddVtaCortesCompletedEventArgs)
		If result.Error Is Nothing AndAlso result.Result > 0 Then
			Corte.CveCorte = result.Result
			frmPrincipal.Visibility = Visibility.Visible
			frmPrincipal.Navigate(New Uri("/Principal.xaml", UriKind.Relative))
		ElseIf result.Error IsNot Nothing Then
			MessageBox.Show(result.Error.Message)
		End If
	End Sub

	''' <summary>
	''' Enter moves the user from the amount to the description box.
	''' </summary>
	Private Sub txtImporteInicial_KeyUp(sender As Object, e As KeyEventArgs) Handles txtImporteInicial.KeyUp
		If e.Key = Key.Enter Then
			txtDescripcion.Focus()
		End If
	End Sub

	''' <summary>
	''' Enter in the description submits the form in the same way as the button.
	''' </summary>
	Private Sub txtDescripcion_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDescripcion.KeyUp
		If e.Key = Key.Enter Then
			btnIniciarTurno_Click(sender, e)
		End If
	End Sub
End Class
