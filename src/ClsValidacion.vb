''' <summary>
''' Holds one Double value behind a property whose setter checks it with IsDBNull before storing it.
''' </summary>
Public Class ClsValidacion
    Private _Doble As Double
    Public Property Doble() As Double
        Get
            Return _Doble
        End Get
        Set(ByVal value As Double)
            If IsDBNull(value) Then
                Throw New Exception("errror")
            End If
            _Doble = value
        End Set
    End Property
End Class
