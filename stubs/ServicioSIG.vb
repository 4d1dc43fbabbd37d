' Stands in for the sign-in service (wsSIG.asmx): a plain stand-in that answers Login2 alone. It
' decrypts the Cadena that MainPage.EncriptaSIG makes, with the key and IV held in datos.xml, and
' gives the user when user and password match the data file, else nothing.

Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

<ServiceContract([Namespace]:="http://tempuri.org/")>
Public Interface IServicioSIG

    <OperationContract(Action:="http://tempuri.org/Login2"), XmlSerializerFormat(SupportFaults:=True)>
    Function Login2(ByVal Cadena As String) As PV6.ws_SIG.UsuarioWs

End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class ServicioSIG
    Implements IServicioSIG

    Private ReadOnly datos As XElement

    Public Sub New(ByVal datos As XElement)
        Me.datos = datos
    End Sub

    Public Function Login2(ByVal Cadena As String) As PV6.ws_SIG.UsuarioWs Implements IServicioSIG.Login2
        Dim partes = Descifrar(Cadena).Split({"|||"}, StringSplitOptions.None)
        Dim u = datos.<Usuario>.FirstOrDefault(Function(x) x.@Usuario = partes(0) AndAlso x.@Contrasena = partes(1))
        If u Is Nothing Then Return Nothing
        Dim rol = datos.<Rol>.First(Function(x) x.@CveRol = u.@CveRol)
        Dim e = datos.<Empresa>.First(Function(x) x.@CveEmpresa = u.@CveEmpresa)
        Return New PV6.ws_SIG.UsuarioWs With {
            .CveUsuario = CInt(u.@CveUsuario), .Nombre = u.@Nombre, .CveRol = CInt(rol.@CveRol),
            .Rol = rol.@Rol, .CveEmpresa = CInt(e.@CveEmpresa), .Empresa = e.@Empresa}
    End Function

    Private Function Descifrar(ByVal cifrado As String) As String
        Dim ajustes = datos.<Ajustes>.First()
        Dim clave = Encoding.UTF8.GetBytes(ajustes.@ClaveAES)
        Dim iv = ajustes.@IVAES.Split(","c).Select(Function(x) CByte(x)).ToArray()
        Using aes As New AesManaged(), lector As New StreamReader(New CryptoStream(New MemoryStream(Convert.FromBase64String(cifrado)), aes.CreateDecryptor(clave, iv), CryptoStreamMode.Read), Encoding.UTF8)
            Return lector.ReadToEnd()
        End Using
    End Function

End Class
