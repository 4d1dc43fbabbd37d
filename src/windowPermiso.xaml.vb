' Asks a user to authorise a process by name and password. Enter in the user box moves to the
' password box, and Enter there sends the user, the password and the process key to the web
' service. A positive reply is taken as the user's key and marks the request authorised; an error
' or a non-positive reply refuses it. Either way, the reply closes the window with Autorizado_ as
' its result.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media.Animation
Imports System.Windows.Controls.Primitives

Partial Public Class windowPermiso
    Inherits ChildWindow

    Public CveProceso_ As Integer
    Public TipoMovimiento_ As Integer
    Public CveUsuario_ As Integer
    ''' <summary>
    ''' Starts false, so a caller that reads it without a reply sees no authorisation.
    ''' </summary>
    Public Autorizado_ As Boolean = False

    ''' <summary>
    ''' When no movement type is passed, TipoMovimiento_ holds -1.
    ''' </summary>
    Sub New(ByVal CveProceso As Integer, Optional ByVal TipoMovimiento As Integer = -1)

        CveProceso_ = CveProceso
        TipoMovimiento_ = TipoMovimiento

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub txtUsuario_KeyUp(sender As Object, e As KeyEventArgs) Handles txtUsuario.KeyUp
        Select Case e.Key
            Case Key.Enter
                txtContraseña.Focus()
        End Select
    End Sub

    Private Sub txtContraseña_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContraseña.KeyUp
        Select Case e.Key
            Case Key.Enter
                ValidarPermiso()
        End Select
    End Sub

    Private Sub ValidarPermiso()
        Dim ws = New WS_PuntoVenta.WS_PuntoVentaSoapClient
        AddHandler ws.GetUsuariosRolesProcesosCompleted, AddressOf UsuariosRolesProcesosCompletado
        ws.GetUsuariosRolesProcesosAsync(txtUsuario.Text, txtContraseña.Password, CveProceso_)
    End Sub

    Public Sub UsuariosRolesProcesosCompletado(sender As Object, result As WS_PuntoVenta.GetUsuariosRolesProcesosCompletedEventArgs)
        'si es mayor a 0 quiere decir que el usuario tiene permiso para realizar esa actividad
        If result.Error Is Nothing AndAlso result.Result > 0 Then
            Autorizado_ = True
            ' Set only on success; after a refusal it keeps its earlier value.
            CveUsuario_ = result.Result
        Else
            Autorizado_ = False
        End If
        Me.DialogResult = Autorizado_
    End Sub

End Class
