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
        Global.System.Windows.Application.LoadComponent(Me, New Global.System.Uri("/PV6;component/InicioCorte.xaml", Global.System.UriKind.Relative))
        Me.LayoutRoot = CType(Me.FindName("LayoutRoot"),Global.System.Windows.Controls.Grid)
        Me.txtImporteInicial = CType(Me.FindName("txtImporteInicial"),Global.System.Windows.Controls.TextBox)
        Me.txtDescripcion = CType(Me.FindName("txtDescripcion"),Global.System.Windows.Controls.TextBox)
        Me.btnIniciarTurno = CType(Me.FindName("btnIniciarTurno"),Global.System.Windows.Controls.Button)
        Me.frmPrincipal = CType(Me.FindName("frmPrincipal"),Global.System.Windows.Controls.Frame)
    End Sub
End Class
