Partial Public Class Principal
    
    '''<summary>
    '''LayoutRoot control.
    '''</summary>
    Friend WithEvents LayoutRoot As Global.System.Windows.Controls.Grid
    
    '''<summary>
    '''lblEmpresa control.
    '''</summary>
    Friend WithEvents lblEmpresa As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''lblDireccion control.
    '''</summary>
    Friend WithEvents lblDireccion As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''lblEstado control.
    '''</summary>
    Friend WithEvents lblEstado As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''lblRFC control.
    '''</summary>
    Friend WithEvents lblRFC As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''lblTelefono control.
    '''</summary>
    Friend WithEvents lblTelefono As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''dgArticulos control.
    '''</summary>
    Friend WithEvents dgArticulos As Global.System.Windows.Controls.DataGrid
    
    '''<summary>
    '''txtProductoServicio control.
    '''</summary>
    Friend WithEvents txtProductoServicio As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''lblProductoServicio control.
    '''</summary>
    Friend WithEvents lblProductoServicio As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''lblMensaje control.
    '''</summary>
    Friend WithEvents lblMensaje As Global.System.Windows.Controls.TextBlock
    
    '''<summary>
    '''txtSubTotal control.
    '''</summary>
    Friend WithEvents txtSubTotal As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''txtIVA control.
    '''</summary>
    Friend WithEvents txtIVA As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''txtTotal control.
    '''</summary>
    Friend WithEvents txtTotal As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''txtDescuento control.
    '''</summary>
    Friend WithEvents txtDescuento As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''btnF1 control.
    '''</summary>
    Friend WithEvents btnF1 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF2 control.
    '''</summary>
    Friend WithEvents btnF2 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF6 control.
    '''</summary>
    Friend WithEvents btnF6 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF7 control.
    '''</summary>
    Friend WithEvents btnF7 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF8 control.
    '''</summary>
    Friend WithEvents btnF8 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF9 control.
    '''</summary>
    Friend WithEvents btnF9 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF10 control.
    '''</summary>
    Friend WithEvents btnF10 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF11 control.
    '''</summary>
    Friend WithEvents btnF11 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''btnF12 control.
    '''</summary>
    Friend WithEvents btnF12 As Global.System.Windows.Controls.Button
    
    '''<summary>
    '''frmPrincipal control.
    '''</summary>
    Friend WithEvents frmPrincipal As Global.System.Windows.Controls.Frame
    
    '''<summary>
    '''frmInicioCorte control.
    '''</summary>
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
        Global.System.Windows.Application.LoadComponent(Me, New Global.System.Uri("/PV6;component/Principal.xaml", Global.System.UriKind.Relative))
        Me.LayoutRoot = CType(Me.FindName("LayoutRoot"),Global.System.Windows.Controls.Grid)
        Me.lblEmpresa = CType(Me.FindName("lblEmpresa"),Global.System.Windows.Controls.TextBlock)
        Me.lblDireccion = CType(Me.FindName("lblDireccion"),Global.System.Windows.Controls.TextBlock)
        Me.lblEstado = CType(Me.FindName("lblEstado"),Global.System.Windows.Controls.TextBlock)
        Me.lblRFC = CType(Me.FindName("lblRFC"),Global.System.Windows.Controls.TextBlock)
        Me.lblTelefono = CType(Me.FindName("lblTelefono"),Global.System.Windows.Controls.TextBlock)
        Me.dgArticulos = CType(Me.FindName("dgArticulos"),Global.System.Windows.Controls.DataGrid)
        Me.txtProductoServicio = CType(Me.FindName("txtProductoServicio"),Global.System.Windows.Controls.TextBox)
        Me.lblProductoServicio = CType(Me.FindName("lblProductoServicio"),Global.System.Windows.Controls.TextBlock)
        Me.lblMensaje = CType(Me.FindName("lblMensaje"),Global.System.Windows.Controls.TextBlock)
        Me.txtSubTotal = CType(Me.FindName("txtSubTotal"),Global.System.Windows.Controls.TextBox)
        Me.txtIVA = CType(Me.FindName("txtIVA"),Global.System.Windows.Controls.TextBox)
        Me.txtTotal = CType(Me.FindName("txtTotal"),Global.System.Windows.Controls.TextBox)
        Me.txtDescuento = CType(Me.FindName("txtDescuento"),Global.System.Windows.Controls.TextBox)
        Me.btnF1 = CType(Me.FindName("btnF1"),Global.System.Windows.Controls.Button)
        Me.btnF2 = CType(Me.FindName("btnF2"),Global.System.Windows.Controls.Button)
        Me.btnF6 = CType(Me.FindName("btnF6"),Global.System.Windows.Controls.Button)
        Me.btnF7 = CType(Me.FindName("btnF7"),Global.System.Windows.Controls.Button)
        Me.btnF8 = CType(Me.FindName("btnF8"),Global.System.Windows.Controls.Button)
        Me.btnF9 = CType(Me.FindName("btnF9"),Global.System.Windows.Controls.Button)
        Me.btnF10 = CType(Me.FindName("btnF10"),Global.System.Windows.Controls.Button)
        Me.btnF11 = CType(Me.FindName("btnF11"),Global.System.Windows.Controls.Button)
        Me.btnF12 = CType(Me.FindName("btnF12"),Global.System.Windows.Controls.Button)
        Me.frmPrincipal = CType(Me.FindName("frmPrincipal"),Global.System.Windows.Controls.Frame)
        Me.frmInicioCorte = CType(Me.FindName("frmInicioCorte"),Global.System.Windows.Controls.Frame)
    End Sub
End Class
