' Starts the stub services of stubs/ on this machine, at the addresses of src/ServiceReferences.ClientConfig.

Imports System.IO

Public Module Servidor

    Public Const DireccionBase As String = "http://localhost:49268/"

    ''' <summary>
    ''' Opens both services, seeded from datos.xml beside the program, and hands back their hosts.
    ''' </summary>
    Public Function Iniciar() As ServiceHost()
        Dim datos = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos.xml"))
        Dim enlace As New BasicHttpBinding() With {.MaxBufferSize = Integer.MaxValue, .MaxReceivedMessageSize = Integer.MaxValue}
        Dim puntoVenta As New ServiceHost(New ServicioPuntoVenta(datos), New Uri(DireccionBase & "WS_PuntoVenta.asmx"))
        puntoVenta.AddServiceEndpoint(GetType(IServicioPuntoVenta), enlace, "")
        Dim sig As New ServiceHost(New ServicioSIG(datos), New Uri(DireccionBase & "wsSIG.asmx"))
        sig.AddServiceEndpoint(GetType(IServicioSIG), enlace, "")
        puntoVenta.Open()
        sig.Open()
        Return {puntoVenta, sig}
    End Function

    Sub Main()
        Iniciar()
        Console.WriteLine("Servicios en " & DireccionBase & "WS_PuntoVenta.asmx y " & DireccionBase & "wsSIG.asmx")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
