' Print layout control that, after its XAML loads, fills the company name, address and "city,
' state" labels from the logged-in user's company data.
Imports System
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Partial Public Class Impresion
    Inherits UserControl

    Public Sub New()
        InitializeComponent()
        lblEmpresa.Text = App.UsuarioActual.Empresa.EmpresaMember
        lblDireccion.Text = App.UsuarioActual.Empresa.Direccion
        lblEstado.Text = String.Format("{0}, {1}", App.UsuarioActual.Empresa.Ciudad, App.UsuarioActual.Empresa.Estado)
    End Sub
End Class
