''' <summary>
''' Hosts the stub services of stubs/ in this process for every test of the collection "Servicios".
''' </summary>
Public Class ServiciosFixture
    Implements IDisposable

    Private ReadOnly hosts As ServiceModel.ServiceHost() = PV6.Stubs.Servidor.Iniciar()

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each host In hosts
            host.Close()
        Next
    End Sub
End Class

<CollectionDefinition("Servicios")>
Public Class ServiciosCollection
    Implements ICollectionFixture(Of ServiciosFixture)
End Class

Public Module Llamadas

    ''' <summary>
    ''' Makes a call as the screens do: the handler goes on the XxxCompleted event, then XxxAsync
    ''' starts the call; what the event hands over comes back.
    ''' </summary>
    Public Async Function Llamar(Of T As AsyncCompletedEventArgs)(ByVal suscribir As Action(Of EventHandler(Of T)), ByVal llamada As Action) As Task(Of T)
        Dim respuesta As New TaskCompletionSource(Of T)
        suscribir(Sub(sender, e) respuesta.TrySetResult(e))
        llamada()
        Assert.Same(respuesta.Task, Await Task.WhenAny(respuesta.Task, Task.Delay(30000)))
        Assert.Null(respuesta.Task.Result.Error)
        Return respuesta.Task.Result
    End Function

End Module
