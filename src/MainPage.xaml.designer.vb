Option Strict On
Option Explicit On


Partial Public Class MainPage
    
    '''<summary>
    '''LayoutRoot name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents LayoutRoot As Global.System.Windows.Controls.Grid
    
    '''<summary>
    '''pnlNavegacion name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents pnlNavegacion As Global.System.Windows.Controls.StackPanel
    
    '''<summary>
    '''pnlLogin name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents pnlLogin As Global.System.Windows.Controls.StackPanel
    
    '''<summary>
    '''LoginBorder name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents LoginBorder As Global.System.Windows.Controls.Border
    
    '''<summary>
    '''txtUsuario name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents txtUsuario As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''txtPassword name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents txtPassword As Global.System.Windows.Controls.PasswordBox
    
    '''<summary>
    '''txtResultados name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents txtResultados As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''btnIniciarSesion name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents btnIniciarSesion As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''frmPrincipal name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents frmPrincipal As Global.System.Windows.Controls.Frame
    
    '''<summary>
    '''frmInicioCorte name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents frmInicioCorte As Global.System.Windows.Controls.Frame
    
    Private _contentLoaded As Boolean
    
    '''<summary>
    '''InitializeComponent
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub InitializeComponent()
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        Global.System.Windows.Application.LoadComponent(Me, New Global.System.Uri("/PV6;component/MainPage.xaml", Global.System.UriKind.Relative))
        Me.LayoutRoot = CType(Me.FindName("LayoutRoot"),Global.System.Windows.Controls.Grid)
        Me.pnlNavegacion = CType(Me.FindName("pnlNavegacion"),Global.System.Windows.Controls.StackPanel)
        Me.pnlLogin = CType(Me.FindName("pnlLogin"),Global.System.Windows.Controls.StackPanel)
        Me.LoginBorder = CType(Me.FindName("LoginBorder"),Global.System.Windows.Controls.Border)
        Me.txtUsuario = CType(Me.FindName("txtUsuario"),Global.System.Windows.Controls.TextBox)
        Me.txtPassword = CType(Me.FindName("txtPassword"),Global.System.Windows.Controls.PasswordBox)
        Me.txtResultados = CType(Me.FindName("txtResultados"),Global.System.Windows.Controls.TextBlock)
        Me.btnIniciarSesion = CType(Me.FindName("btnIniciarSesion"),Global.System.Windows.Controls.Button)
        Me.frmPrincipal = CType(Me.FindName("frmPrincipal"),Global.System.Windows.Controls.Frame)
        Me.frmInicioCorte = CType(Me.FindName("frmInicioCorte"),Global.System.Windows.Controls.Frame)
    End Sub
End Class
