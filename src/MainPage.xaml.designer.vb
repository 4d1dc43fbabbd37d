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
End Class
