' Carries the outcome of an asynchronous service call that yields sales payment records, and hands
' the caller that collection only after confirming the call neither failed nor was cancelled.
Option Strict On
Option Explicit On


Namespace WS_PuntoVenta
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetVentasPagoGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Collections.ObjectModel.ObservableCollection(Of ClsVtaVentasPagoWS)
            Get
                ' Throws if the call failed or was cancelled, so no result is read from a failed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Only the first slot of the results array is read.
                Return CType(Me.results(0),System.Collections.ObjectModel.ObservableCollection(Of ClsVtaVentasPagoWS))
            End Get
        End Property
    End Class

End Namespace
