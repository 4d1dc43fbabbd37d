Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Net.Security
Imports System.IO
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Browser

Partial Public Class MainPage
	Inherits UserControl

	''' <summary>
	''' Each step of the session chain replaces this proxy and then attaches only the handler that
	''' step needs.
	''' </summary>
	Private proxy As New WS_PuntoVenta.WS_PuntoVentaSoapClient
	Public Sub New()
		InitializeComponent()
	End Sub

	Public Sub HelloWorldCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.HelloWorldCompletedEventArgs)
		If result.Result > "0" Then
			MessageBox.Show(result.Result)
		Else
			MessageBox.Show("error")
		End If
	End Sub

	Public Sub GetProductosServiciosCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetProductosServiciosCompletedEventArgs)
		If result.Result.Count > 0 Then
			MessageBox.Show(result.Result(0).PS)
		Else
			MessageBox.Show("error")
		End If
	End Sub
	''' <summary>
	''' Sent as the third field of the login payload built in btnIniciarSesion_Click.
	''' </summary>
	Public Const IMEI As String = "IMEISISTEMAGERENCIAL"
	Private ReadOnly _IV() As Byte = New Byte() {18, 52, 86, 120, 144, 171, 205, 239}

	''' <summary>
	''' Starts empty and is filled from SEncryptionKeyAES on every call to EncriptaSIG, before the
	''' key is used.
	''' </summary>
	Private _Key() As Byte = New Byte(-1) {}
	''' <summary>
	''' Sixteen bytes, which matches the AES block size that CreateEncryptor requires for the IV in
	''' EncriptaSIG.
	''' </summary>
	Private ReadOnly _IVAES() As Byte = New Byte() {18, 52, 86, 120, 144, 171, 205, 239, 18, 52, 86, 120, 144, 171, 205, 239}
	Private Const SEncryptionKey As String = "YOUR_KEY"
	''' <summary>
	''' EncriptaSIG takes the first 32 characters and encodes them as UTF-8, so 32 single-byte
	''' characters give a 256-bit AES key.
	''' </summary>
	Private Const SEncryptionKeyAES As String = "YOUR-32-CHARACTER-AES-KEY-HERE!!"


	''' <summary>
	''' A session starts automatically only when three query-string values agree: a positive user
	''' key, a PV_fi that matches the hash of PV_fe, and a PV_fe close to the local clock. With no
	''' user key, nothing happens and login goes through the button.
	''' </summary>
	Private Sub MainPage_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
		App.UsuarioActual = New WS_PuntoVenta.UsuarioWS

		' A conversion failure, such as a non-integer PV_CveUsuario, ends the loop silently and
		' leaves the values read so far.
		Try
			'obtener query string
			Dim qryStr As IDictionary(Of String, String) = HtmlPage.Document.QueryString
			Dim vKey As String
			Dim vValue As String
			For Each item As KeyValuePair(Of String, String) In qryStr
				vKey = item.Key
				vValue = item.Value
				Select Case vKey
					Case "PV_CveUsuario"
						App.UsuarioActual.CveUsuario = CInt(vValue)
					Case "PV_fe"
						' A value that is not a date leaves PV_fe at its default, so the hash
						' check below uses that default text.
						App.PV_fe = If(IsDate(vValue), CDate(vValue), Nothing)
					Case "PV_fi"
						App.PV_fi = vValue

				End Select
			Next
		Catch ex As Exception

		End Try

		If App.UsuarioActual.CveUsuario > 0 Then
			' The server must hash the same fixed prefix plus the date formatted as dd-MM-yyyy
			' HH:mm:ss. The match is case-sensitive against encriptarHEX's uppercase hex.
			If encriptarHEX("DRATALIN_PV_" + App.PV_fe.ToString("dd-MM-yyyy HH:mm:ss")) = App.PV_fi Then
				' DateDiff by hour counts hour boundaries crossed. For example, 10:00 to 11:59
				' gives 1 and passes, but 10:59 to 12:01 gives 2 and is rejected.
				If IsDate(App.PV_fe) AndAlso (DateDiff(DateInterval.Hour, App.PV_fe, Now) >= -1) And (DateDiff(DateInterval.Hour, App.PV_fe, Now) <= 1) Then
					IniciarSesionConApp()
				Else
					MessageBox.Show("Fecha con el Servidor diferente:" + Environment.NewLine + Environment.NewLine + "Fecha Servidor : " + App.PV_fe + Environment.NewLine + "Fecha Este Equipo : " + Now.ToString("dd-MM-yyyy HH:mm:ss"))
				End If
			Else
				MessageBox.Show("No se pudieron comprobar las Llaves")
			End If
		Else

		End If
	End Sub

	''' <summary>
	''' First step of the chain: user detail, then existing cortes, then navigation. Both login
	''' paths end here.
	''' </summary>
	Protected Sub IniciarSesionConApp()
		proxy = New WS_PuntoVenta.WS_PuntoVentaSoapClient
		AddHandler proxy.GetUsuariosDetalleCompleted, AddressOf GetUsuariosDetalleCompleted
		proxy.GetUsuariosDetalleAsync(App.UsuarioActual.CveUsuario)
	End Sub
	Public Sub GetUsuariosDetalleCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetUsuariosDetalleCompletedEventArgs)
		' On success the service's user object replaces App.UsuarioActual entirely, including any
		' fields mapped earlier from the SIG login.
		If result.Error Is Nothing AndAlso result.Result IsNot Nothing AndAlso result.Result.CveUsuario > 0 Then
			App.UsuarioActual = result.Result
			proxy = New WS_PuntoVenta.WS_PuntoVentaSoapClient
			AddHandler proxy.GetVtaCortesCompleted, AddressOf VtaCortesCompleted
			proxy.GetVtaCortesAsync("-1", "-1", App.UsuarioActual.CveUsuario, App.UsuarioActual.CveEmpresa, 0)

		Else
			MessageBox.Show("No se encontro el Usuario")
		End If
	End Sub
	Public Sub VtaCortesCompleted(ByVal sender As Object, ByVal result As WS_PuntoVenta.GetVtaCortesCompletedEventArgs)
		If result.Error IsNot Nothing Then
			MessageBox.Show(result.Error.Message)
		ElseIf result.Result.Count > 0 Then
			With Corte
				.CveCorte = result.Result(0).CveCorte
				.Descripcion = result.Result(0).Descripcion
			End With
			frmPrincipal.Visibility = Visibility.Visible
			frmPrincipal.Navigate(New Uri("/Principal.xaml", UriKind.Relative))
		Else
			frmInicioCorte.Visibility = Visibility.Visible
			frmInicioCorte.Navigate(New Uri("/InicioCorte.xaml", UriKind.Relative))
		End If
	End Sub

	''' <summary>
	''' SHA-1 yields 20 bytes, so the Base64 result is always 28 characters.
	''' </summary>
	Public Function encriptar(ByVal vsValue As String) As String
		Dim vSha1 As SHA1Managed = New SHA1Managed()
		Dim vDataIn As Byte() = System.Text.Encoding.UTF8.GetBytes(vsValue)
		Dim vDataOut As Byte() = vSha1.ComputeHash(vDataIn)
		vSha1.Clear()
		Return Convert.ToBase64String(vDataOut)
	End Function
	Public Function encriptarHEX(ByVal vsValue As String) As String
		Dim vSha1 As SHA1Managed = New SHA1Managed()
		Dim vDataIn As Byte() = System.Text.Encoding.UTF8.GetBytes(vsValue)
		Dim vDataOut As Byte() = vSha1.ComputeHash(vDataIn)
		vSha1.Clear()
		Dim vHEX As String = ""
		' Hex drops leading zeros and uses uppercase, so PadLeft keeps two digits per byte. For
		' example, byte 10 becomes "A" and then "0A", giving 40 characters in all.
		For _i As Integer = 0 To vDataOut.Length - 1
			vHEX += Hex(vDataOut(_i)).ToString.PadLeft(2, "0"c)
		Next
		Return vHEX
	End Function

	''' <summary>
	''' The key and IV are fixed, so the same input always produces the same Base64 output.
	''' </summary>
	Public Function EncriptaSIG(ByVal stringToEncrypt As String) As String
		_Key = System.Text.Encoding.UTF8.GetBytes(Left(SEncryptionKeyAES, 32))
		Dim aes As New AesManaged()
		Dim input() As Byte = System.Text.Encoding.UTF8.GetBytes(stringToEncrypt)

		Dim ms As New MemoryStream()
		Dim cs As CryptoStream = New CryptoStream(ms, aes.CreateEncryptor(_Key, _IVAES), CryptoStreamMode.Write)
		cs.Write(input, 0, input.Length)
		' Writes the final padded block; without it, ms would lack the last block and the
		' ciphertext could not be decrypted.
		cs.FlushFinalBlock()

		Return Convert.ToBase64String(ms.ToArray)
	End Function
	Private Sub btnIniciarSesion_Click(sender As Object, e As RoutedEventArgs)
		' Fields are joined with "|||", for example "u1|||pw|||" followed by IMEI, "|||0|||" and
		' the local timestamp.
		Dim vDatos As String = "{0}|||{1}|||{2}|||{3}|||{4}"
		vDatos = String.Format(vDatos, txtUsuario.Text, txtPassword.Password, MainPage.IMEI, 0, Now.ToString("dd/MM/yyyy HH:mm:ss"))
		Dim proxyWS As New ws_SIG.wsSIGSoapClient
		AddHandler proxyWS.Login2Completed, AddressOf IniciarSesionCompleted
		proxyWS.Login2Async(EncriptaSIG(vDatos))
	End Sub

	Public Sub IniciarSesionCompleted(ByVal sender As Object, ByVal result As ws_SIG.Login2CompletedEventArgs)
		If result.Error Is Nothing AndAlso Not result.Result Is Nothing AndAlso result.Result.CveUsuario > 0 Then
			Dim _userWS As ws_SIG.UsuarioWs = result.Result
			App.UsuarioActual = New WS_PuntoVenta.UsuarioWS
			' Empresa must exist before its CveEmpresa and EmpresaMember are set below.
			App.UsuarioActual.Empresa = New WS_PuntoVenta.Empresa
			App.UsuarioActual.CveEmpresa = _userWS.CveEmpresa
			App.UsuarioActual.Empresa.CveEmpresa = _userWS.CveEmpresa
			App.UsuarioActual.CveRol = _userWS.CveRol
			App.UsuarioActual.CveUsuario = _userWS.CveUsuario
			App.UsuarioActual.Empresa.EmpresaMember = _userWS.Empresa
			App.UsuarioActual.NombreEmpresa = _userWS.Empresa
			App.UsuarioActual.Nombre = _userWS.Nombre
			App.UsuarioActual.Rol = _userWS.Rol


			_userWS = Nothing
			IniciarSesionConApp()
		Else
			MessageBox.Show("Error de Inicio de Sesion")
		End If
	End Sub
End Class
