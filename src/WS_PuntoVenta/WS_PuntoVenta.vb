' Defines two data contracts exchanged with a web service: a product-or-service record and a user
' record, each a flat set of fields exposed through properties. Serialization reads and writes the
' properties in the order their DataMember attributes fix, and deserialization assigns through the
' same setters a caller uses. Every setter stores a value only when it differs from the current
' one, then raises PropertyChanged through the class's RaisePropertyChanged helper, so listeners
' hear once per real change. Value-type members are compared with Equals, while string and object
' members are compared by reference.
Imports System.Runtime.Serialization


Namespace WS_PuntoVenta

    ''' <summary>
    ''' The DataContract attribute fixes the wire name and namespace, so renaming the class leaves
    ''' the serialized shape unchanged. No DataMember gives a Name, so renaming any property changes
    ''' its element name. DebuggerStepThrough makes the debugger step over these accessors. CvePS
    ''' has no Order, so it is written first; the rest follow by Order, 1 through 19, ending with
    ''' CveEmpresa. A new member that reuses an existing Order number is placed alphabetically among
    ''' the members sharing that number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ClsProductosServiciosWS", [Namespace]:="http://tempuri.org/")>  _
    Public Class ClsProductosServiciosWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start at their type defaults: 0, 0.0, False, Nothing, and Date.MinValue
        ''' for FechaField. A new instance can therefore be serialized before any property is set,
        ''' with required numbers written as 0.
        ''' </summary>
        Private CvePSField As Integer
        
        Private CveClasificacionField As Integer
        
        Private CveUnidadMedidaField As Integer
        
        Private CodigoField As String
        
        Private PSField As String
        
        ''' <summary>
        ''' PrecioField through MargenGananciaField are Double, so their setters follow
        ''' Double.Equals. NaN equals NaN, and 0.0 equals -0.0, so assigning -0.0 over 0.0 neither
        ''' stores the new value nor raises an event.
        ''' </summary>
        Private PrecioField As Double
        
        Private OfertaField As Double
        
        Private IVAField As Double
        
        Private RetIVAField As Double
        
        Private MargenGananciaField As Double
        
        Private IdCtaContVentasField As Integer
        
        Private IdCtaContComprasField As Integer
        
        Private IdCtaContInventariosField As Integer
        
        Private AsientoContableVentasField As Integer
        
        Private AsientoContableComprasField As Integer
        
        Private AplicaParaConceptoField As Boolean
        
        Private EstadoField As Boolean
        
        ''' <summary>
        ''' Date.Equals compares ticks only. A value that differs only in Kind counts as unchanged,
        ''' so the setter keeps the stored Kind and raises nothing.
        ''' </summary>
        Private FechaField As Date
        
        Private UsuarioField As String
        
        Private CveEmpresaField As Integer
        
        ''' <summary>
        ''' IsRequired:=true makes deserialization fail with a SerializationException when the
        ''' incoming message lacks this element. EmitDefaultValue stays at its default, so the
        ''' element is always written, 0 included. Because the setter compares with Equals,
        ''' assigning 5 over 5 leaves the field alone and raises no PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CvePS() As Integer
            Get
                Return Me.CvePSField
            End Get
            Set
                ' Comparing the Boolean from Equals against true with <> works as Not, so the body
                ' runs only for a different value.
                If (Me.CvePSField.Equals(value) <> true) Then
                    Me.CvePSField = value
                    ' The event is raised after the assignment, so handlers that read CvePS see
                    ' the new value.
                    Me.RaisePropertyChanged("CvePS")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property CveClasificacion() As Integer
            Get
                Return Me.CveClasificacionField
            End Get
            Set
                If (Me.CveClasificacionField.Equals(value) <> true) Then
                    Me.CveClasificacionField = value
                    Me.RaisePropertyChanged("CveClasificacion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property CveUnidadMedida() As Integer
            Get
                Return Me.CveUnidadMedidaField
            End Get
            Set
                If (Me.CveUnidadMedidaField.Equals(value) <> true) Then
                    Me.CveUnidadMedidaField = value
                    Me.RaisePropertyChanged("CveUnidadMedida")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue:=false drops the element when Codigo is Nothing. Codigo is not
        ''' required, so a message without it leaves CodigoField at Nothing. Order 3 places it after
        ''' CveUnidadMedida.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Codigo() As String
            Get
                Return Me.CodigoField
            End Get
            Set
                ' ReferenceEquals compares string instances, not text. Assigning a second String
                ' object with the same characters still replaces the field and raises
                ' PropertyChanged. Reassigning the same instance, or Nothing over Nothing, raises
                ' nothing.
                If (Object.ReferenceEquals(Me.CodigoField, value) <> true) Then
                    Me.CodigoField = value
                    Me.RaisePropertyChanged("Codigo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property PS() As String
            Get
                Return Me.PSField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PSField, value) <> true) Then
                    Me.PSField = value
                    Me.RaisePropertyChanged("PS")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Precio is required, so a message missing it fails to deserialize instead of falling back
        ''' to 0.0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property Precio() As Double
            Get
                Return Me.PrecioField
            End Get
            Set
                If (Me.PrecioField.Equals(value) <> true) Then
                    Me.PrecioField = value
                    Me.RaisePropertyChanged("Precio")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property Oferta() As Double
            Get
                Return Me.OfertaField
            End Get
            Set
                If (Me.OfertaField.Equals(value) <> true) Then
                    Me.OfertaField = value
                    Me.RaisePropertyChanged("Oferta")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property IVA() As Double
            Get
                Return Me.IVAField
            End Get
            Set
                If (Me.IVAField.Equals(value) <> true) Then
                    Me.IVAField = value
                    Me.RaisePropertyChanged("IVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property RetIVA() As Double
            Get
                Return Me.RetIVAField
            End Get
            Set
                If (Me.RetIVAField.Equals(value) <> true) Then
                    Me.RetIVAField = value
                    Me.RaisePropertyChanged("RetIVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property MargenGanancia() As Double
            Get
                Return Me.MargenGananciaField
            End Get
            Set
                If (Me.MargenGananciaField.Equals(value) <> true) Then
                    Me.MargenGananciaField = value
                    Me.RaisePropertyChanged("MargenGanancia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property IdCtaContVentas() As Integer
            Get
                Return Me.IdCtaContVentasField
            End Get
            Set
                If (Me.IdCtaContVentasField.Equals(value) <> true) Then
                    Me.IdCtaContVentasField = value
                    Me.RaisePropertyChanged("IdCtaContVentas")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property IdCtaContCompras() As Integer
            Get
                Return Me.IdCtaContComprasField
            End Get
            Set
                If (Me.IdCtaContComprasField.Equals(value) <> true) Then
                    Me.IdCtaContComprasField = value
                    Me.RaisePropertyChanged("IdCtaContCompras")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IdCtaContVentas, IdCtaContCompras and IdCtaContInventarios are consecutive required
        ''' Integers at Orders 10 to 12. An unset one is written as 0, not left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property IdCtaContInventarios() As Integer
            Get
                Return Me.IdCtaContInventariosField
            End Get
            Set
                If (Me.IdCtaContInventariosField.Equals(value) <> true) Then
                    Me.IdCtaContInventariosField = value
                    Me.RaisePropertyChanged("IdCtaContInventarios")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property AsientoContableVentas() As Integer
            Get
                Return Me.AsientoContableVentasField
            End Get
            Set
                If (Me.AsientoContableVentasField.Equals(value) <> true) Then
                    Me.AsientoContableVentasField = value
                    Me.RaisePropertyChanged("AsientoContableVentas")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property AsientoContableCompras() As Integer
            Get
                Return Me.AsientoContableComprasField
            End Get
            Set
                If (Me.AsientoContableComprasField.Equals(value) <> true) Then
                    Me.AsientoContableComprasField = value
                    Me.RaisePropertyChanged("AsientoContableCompras")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' AplicaParaConcepto and Estado are required Booleans. False is written explicitly, and a
        ''' missing element is an error rather than a silent False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property AplicaParaConcepto() As Boolean
            Get
                Return Me.AplicaParaConceptoField
            End Get
            Set
                If (Me.AplicaParaConceptoField.Equals(value) <> true) Then
                    Me.AplicaParaConceptoField = value
                    Me.RaisePropertyChanged("AplicaParaConcepto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property Estado() As Boolean
            Get
                Return Me.EstadoField
            End Get
            Set
                If (Me.EstadoField.Equals(value) <> true) Then
                    Me.EstadoField = value
                    Me.RaisePropertyChanged("Estado")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Fecha is required and written even at Date.MinValue, so an unset instance sends the
        ''' minimum date rather than omitting the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property Fecha() As Date
            Get
                Return Me.FechaField
            End Get
            Set
                If (Me.FechaField.Equals(value) <> true) Then
                    Me.FechaField = value
                    Me.RaisePropertyChanged("Fecha")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Usuario is optional at Order 18 and is left out of the message when Nothing. The
        ''' required CveEmpresa follows it as the last member, at Order 19.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Property Usuario() As String
            Get
                Return Me.UsuarioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsuarioField, value) <> true) Then
                    Me.UsuarioField = value
                    Me.RaisePropertyChanged("Usuario")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property CveEmpresa() As Integer
            Get
                Return Me.CveEmpresaField
            End Get
            Set
                If (Me.CveEmpresaField.Equals(value) <> true) Then
                    Me.CveEmpresaField = value
                    Me.RaisePropertyChanged("CveEmpresa")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared in field style, so Visual Basic supplies the default add and remove handlers.
        ''' It satisfies INotifyPropertyChanged, which lets binding code subscribe to every setter
        ''' in the class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter funnels through here, passing its own property name as a string literal.
        ''' Renaming a property without changing that literal leaves listeners hearing the old name.
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
        ''' setter's thread before the setter returns. Protected lets a derived class raise the
        ''' event for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same property-change pattern as ClsProductosServiciosWS, under its own contract
    ''' name. CveUsuario and Usuario carry no Order, so both are written first, sorted
    ''' alphabetically. Members with Order 2 through 22 follow. The Empresa member makes this
    ''' contract depend on the Empresa type's own contract for that element's content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UsuarioWS", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UsuarioWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every Integer member of this class is required. Each one therefore appears in every
        ''' serialized message, 0 included, and a missing one fails deserialization.
        ''' </summary>
        Private CveUsuarioField As Integer
        
        Private UsuarioField As String
        
        ''' <summary>
        ''' Held as a plain String and serialized like the other optional strings: written when not
        ''' Nothing, omitted otherwise.
        ''' </summary>
        Private ContraseñaField As String
        
        Private NombreField As String
        
        Private CveRolField As Integer
        
        Private RolField As String
        
        Private NombreEmpresaField As String
        
        Private CveEmpresaField As Integer
        
        Private LigaField As String
        
        Private PortalField As Boolean
        
        Private SeleccionoEmpresaField As Boolean
        
        Private CveSucursalField As Integer
        
        Private CveProveedorField As Integer
        
        Private CveClienteField As Integer
        
        Private CveSupervisorField As Integer
        
        Private CveCoordinadorField As Integer
        
        Private CveProspectoField As Integer
        
        Private CveVendedorField As Integer
        
        Private ReferenciaField As String
        
        Private EsSupervisorRHField As Boolean
        
        ''' <summary>
        ''' Holds an object reference that defaults to Nothing. The member is optional, so a message
        ''' without it leaves the field at Nothing.
        ''' </summary>
        Private EmpresaField As Empresa
        
        Private ModoSimulacionField As Boolean
        
        Private NombreAbreviaturaField As String
        
        ''' <summary>
        ''' CveUsuario has no Order, so it sorts alphabetically ahead of Usuario and before all
        ''' ordered members. Because it is required, a missing element fails deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CveUsuario() As Integer
            Get
                Return Me.CveUsuarioField
            End Get
            Set
                If (Me.CveUsuarioField.Equals(value) <> true) Then
                    Me.CveUsuarioField = value
                    Me.RaisePropertyChanged("CveUsuario")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Usuario also has no Order and sorts after CveUsuario. EmitDefaultValue:=false omits it
        ''' when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Usuario() As String
            Get
                Return Me.UsuarioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsuarioField, value) <> true) Then
                    Me.UsuarioField = value
                    Me.RaisePropertyChanged("Usuario")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 follows the two unordered members. No member uses Order 1; gaps in Order numbers
        ''' have no effect, only their relative order counts.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Contraseña() As String
            Get
                Return Me.ContraseñaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ContraseñaField, value) <> true) Then
                    Me.ContraseñaField = value
                    Me.RaisePropertyChanged("Contraseña")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Nombre() As String
            Get
                Return Me.NombreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NombreField, value) <> true) Then
                    Me.NombreField = value
                    Me.RaisePropertyChanged("Nombre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property CveRol() As Integer
            Get
                Return Me.CveRolField
            End Get
            Set
                If (Me.CveRolField.Equals(value) <> true) Then
                    Me.CveRolField = value
                    Me.RaisePropertyChanged("CveRol")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property Rol() As String
            Get
                Return Me.RolField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RolField, value) <> true) Then
                    Me.RolField = value
                    Me.RaisePropertyChanged("Rol")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property NombreEmpresa() As String
            Get
                Return Me.NombreEmpresaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NombreEmpresaField, value) <> true) Then
                    Me.NombreEmpresaField = value
                    Me.RaisePropertyChanged("NombreEmpresa")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property CveEmpresa() As Integer
            Get
                Return Me.CveEmpresaField
            End Get
            Set
                If (Me.CveEmpresaField.Equals(value) <> true) Then
                    Me.CveEmpresaField = value
                    Me.RaisePropertyChanged("CveEmpresa")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property Liga() As String
            Get
                Return Me.LigaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LigaField, value) <> true) Then
                    Me.LigaField = value
                    Me.RaisePropertyChanged("Liga")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Portal and SeleccionoEmpresa are required Booleans. False is written explicitly, and a
        ''' missing element is an error, never a silent False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property Portal() As Boolean
            Get
                Return Me.PortalField
            End Get
            Set
                If (Me.PortalField.Equals(value) <> true) Then
                    Me.PortalField = value
                    Me.RaisePropertyChanged("Portal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property SeleccionoEmpresa() As Boolean
            Get
                Return Me.SeleccionoEmpresaField
            End Get
            Set
                If (Me.SeleccionoEmpresaField.Equals(value) <> true) Then
                    Me.SeleccionoEmpresaField = value
                    Me.RaisePropertyChanged("SeleccionoEmpresa")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property CveSucursal() As Integer
            Get
                Return Me.CveSucursalField
            End Get
            Set
                If (Me.CveSucursalField.Equals(value) <> true) Then
                    Me.CveSucursalField = value
                    Me.RaisePropertyChanged("CveSucursal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property CveProveedor() As Integer
            Get
                Return Me.CveProveedorField
            End Get
            Set
                If (Me.CveProveedorField.Equals(value) <> true) Then
                    Me.CveProveedorField = value
                    Me.RaisePropertyChanged("CveProveedor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property CveCliente() As Integer
            Get
                Return Me.CveClienteField
            End Get
            Set
                If (Me.CveClienteField.Equals(value) <> true) Then
                    Me.CveClienteField = value
                    Me.RaisePropertyChanged("CveCliente")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property CveSupervisor() As Integer
            Get
                Return Me.CveSupervisorField
            End Get
            Set
                If (Me.CveSupervisorField.Equals(value) <> true) Then
                    Me.CveSupervisorField = value
                    Me.RaisePropertyChanged("CveSupervisor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property CveCoordinador() As Integer
            Get
                Return Me.CveCoordinadorField
            End Get
            Set
                If (Me.CveCoordinadorField.Equals(value) <> true) Then
                    Me.CveCoordinadorField = value
                    Me.RaisePropertyChanged("CveCoordinador")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property CveProspecto() As Integer
            Get
                Return Me.CveProspectoField
            End Get
            Set
                If (Me.CveProspectoField.Equals(value) <> true) Then
                    Me.CveProspectoField = value
                    Me.RaisePropertyChanged("CveProspecto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property CveVendedor() As Integer
            Get
                Return Me.CveVendedorField
            End Get
            Set
                If (Me.CveVendedorField.Equals(value) <> true) Then
                    Me.CveVendedorField = value
                    Me.RaisePropertyChanged("CveVendedor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Property Referencia() As String
            Get
                Return Me.ReferenciaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferenciaField, value) <> true) Then
                    Me.ReferenciaField = value
                    Me.RaisePropertyChanged("Referencia")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property EsSupervisorRH() As Boolean
            Get
                Return Me.EsSupervisorRHField
            End Get
            Set
                If (Me.EsSupervisorRHField.Equals(value) <> true) Then
                    Me.EsSupervisorRHField = value
                    Me.RaisePropertyChanged("EsSupervisorRH")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter uses ReferenceEquals, so only replacing the whole object raises
        ''' PropertyChanged("Empresa"). Changing members of the object already assigned does not
        ''' pass through this setter and raises nothing from UsuarioWS.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property Empresa() As Empresa
            Get
                Return Me.EmpresaField
            End Get
            Set
                ' Assigning Nothing while a reference is held clears the field and raises the
                ' event; Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.EmpresaField, value) <> true) Then
                    Me.EmpresaField = value
                    Me.RaisePropertyChanged("Empresa")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ModoSimulacion is required at Order 21, between the optional Empresa and
        ''' NombreAbreviatura. A sender must include it even when it is False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property ModoSimulacion() As Boolean
            Get
                Return Me.ModoSimulacionField
            End Get
            Set
                If (Me.ModoSimulacionField.Equals(value) <> true) Then
                    Me.ModoSimulacionField = value
                    Me.RaisePropertyChanged("ModoSimulacion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The last member, at Order 22. It is optional and omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=22)>  _
        Public Property NombreAbreviatura() As String
            Get
                Return Me.NombreAbreviaturaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NombreAbreviaturaField, value) <> true) Then
                    Me.NombreAbreviaturaField = value
                    Me.RaisePropertyChanged("NombreAbreviatura")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one in ClsProductosServiciosWS. A subscriber to one
        ''' UsuarioWS instance hears only that instance's setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works like the helper in the product class. Handlers receive this instance as sender,
        ''' along with the literal name the setter passed, such as "CveSucursal".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
