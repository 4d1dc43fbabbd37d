Option Strict On
Option Explicit On


Partial Public Class InicioCorte
    
    '''<summary>
    '''LayoutRoot name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents LayoutRoot As Global.System.Windows.Controls.Grid
    
    '''<summary>
    '''txtImporteInicial name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents txtImporteInicial As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''txtDescripcion name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents txtDescripcion As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''btnIniciarTurno name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents btnIniciarTurno As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''frmPrincipal name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents frmPrincipal As Global.System.Windows.Controls.Frame
End Class
