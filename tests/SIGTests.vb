Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Joining the "Servicios" collection makes xUnit start the stub service hosts of ServiciosFixture
''' before these tests run and close them afterwards.
''' </summary>
<Collection("Servicios")>
Public Class SIGTests

    ''' <summary>
    ''' The Cadena as MainPage.btnIniciarSesion_Click builds it and MainPage.EncriptaSIG encrypts it.
    ''' </summary>
    Private Shared Function Cadena(ByVal Usuario As String, ByVal Password As String) As String
        ' Fields are joined with "|||", e.g. "supervisor|||super456|||IMEISISTEMAGERENCIAL|||0|||"
        ' followed by the current local time, so each call encrypts a different string.
        Dim vDatos = String.Format("{0}|||{1}|||{2}|||{3}|||{4}", Usuario, Password, "IMEISISTEMAGERENCIAL", 0, Now.ToString("dd/MM/yyyy HH:mm:ss"))
        Dim key = Encoding.UTF8.GetBytes(Left("YOUR-32-CHARACTER-AES-KEY-HERE!!", 32))
        Dim iv As Byte() = {18, 52, 86, 120, 144, 171, 205, 239, 18, 52, 86, 120, 144, 171, 205, 239}
        Dim input = Encoding.UTF8.GetBytes(vDatos)
        Dim ms As New MemoryStream()
        Dim cs As New CryptoStream(ms, New AesManaged().CreateEncryptor(key, iv), CryptoStreamMode.Write)
        cs.Write(input, 0, input.Length)
        ' FlushFinalBlock writes the last padded block; without it the stream would be missing its
        ' final 16 bytes.
        cs.FlushFinalBlock()
        Return Convert.ToBase64String(ms.ToArray)
    End Function

    Private Shared Function Login2(ByVal Usuario As String, ByVal Password As String) As Task(Of PV6.ws_SIG.Login2CompletedEventArgs)
        Dim proxyWS As New PV6.ws_SIG.wsSIGSoapClient
        ' Each login gets its own client, and the handler is attached before Login2Async starts,
        ' so the completion cannot be missed.
        Return Llamar(Of PV6.ws_SIG.Login2CompletedEventArgs)(Sub(h) AddHandler proxyWS.Login2Completed, h,
                                                             Sub() proxyWS.Login2Async(Cadena(Usuario, Password)))
    End Function

    <Fact>
    Public Async Function Login2_DaElUsuarioSoloConSuContraseña() As Task
        ' This Result is the service's reply from the completed-event arguments, not Task.Result.
        Dim usuario = (Await Login2("supervisor", "super456")).Result
        Assert.Equal(2, usuario.CveUsuario)
        Assert.Equal("Luis Garcia", usuario.Nombre)
        Assert.Equal(1, usuario.CveRol)
        Assert.Equal("Supervisor", usuario.Rol)
        Assert.Equal(7, usuario.CveEmpresa)
        Assert.Equal("Abarrotes La Esquina", usuario.Empresa)

        ' A wrong password must give Nothing as the reply, while Llamar still requires that Error
        ' is Nothing.
        Assert.Null((Await Login2("supervisor", "cajero123")).Result)
    End Function

End Class
