' Defines three serializable data records for the WS_PuntoVenta namespace: ClsVtaCortesWS holds
' dates, amounts and text for one corte, ClsMovimientosCajaWS holds one movement with its amount
' and type, and ClsVtaVentasPagoWS holds an amount per MetodoPago. All three carry an integer
' CveCorte, the only member they have in common. Each property writes its private backing field
' and then calls RaisePropertyChanged, and only does so when the new value differs from the stored
' one. The DataMember attributes fix which elements must be present and the order in which they
' are written.
Option Strict On
Option Explicit On


Namespace WS_PuntoVenta
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ClsVtaCortesWS", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ClsVtaCortesWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key of the record. The property is IsRequired, so an incoming message without this
        ''' element fails deserialization instead of defaulting to 0.
        ''' </summary>
        Private CveCorteField As Integer
        
        Private FechaInicialField As Date
        
        Private FechaFinalField As Date
        
        Private ImporteInicialField As Double
        
        Private ImporteFinalField As Double
        
        ''' <summary>
        ''' Starts as Nothing. Because its property sets EmitDefaultValue false, it stays out of the
        ''' serialized output until a value is assigned.
        ''' </summary>
        Private DescripcionField As String
        
        Private EstatusField As String
        
        Private UsuarioField As String
        
        Private UsuarioNombreField As String
        
        ''' <summary>
        ''' The four Double totals below are IsRequired, so every message must carry them, even when
        ''' their value is 0.
        ''' </summary>
        Private VendidoField As Double
        
        Private VendidoEfectivoField As Double
        
        Private RetiradoField As Double
        
        Private IngresadoField As Double
        
        ''' <summary>
        ''' Members without an Order are written first, alphabetically, so the element sequence is
        ''' CveCorte, FechaInicial, and then FechaFinal (2) through Ingresado (12) by ascending
        ''' Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CveCorte() As Integer
            Get
                Return Me.CveCorteField
            End Get
            Set
                ' The guard skips both the store and the event for an equal value. Setting
                ' CveCorte to 5 twice stores it once and raises one PropertyChanged.
                If (Me.CveCorteField.Equals(value) <> true) Then
                    Me.CveCorteField = value
                    Me.RaisePropertyChanged("CveCorte")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FechaInicial() As Date
            Get
                Return Me.FechaInicialField
            End Get
            Set
                ' DateTime.Equals compares ticks only, so a value with the same ticks but a
                ' different Kind counts as equal. It is neither stored nor announced, and the old
                ' Kind is kept.
                If (Me.FechaInicialField.Equals(value) <> true) Then
                    Me.FechaInicialField = value
                    Me.RaisePropertyChanged("FechaInicial")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property FechaFinal() As Date
            Get
                Return Me.FechaFinalField
            End Get
            Set
                If (Me.FechaFinalField.Equals(value) <> true) Then
                    Me.FechaFinalField = value
                    Me.RaisePropertyChanged("FechaFinal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property ImporteInicial() As Double
            Get
                Return Me.ImporteInicialField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so assigning NaN again raises nothing.
                ' It also treats 0.0 and -0.0 as equal, so switching between them keeps the stored
                ' sign.
                If (Me.ImporteInicialField.Equals(value) <> true) Then
                    Me.ImporteInicialField = value
                    Me.RaisePropertyChanged("ImporteInicial")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property ImporteFinal() As Double
            Get
                Return Me.ImporteFinalField
            End Get
            Set
                If (Me.ImporteFinalField.Equals(value) <> true) Then
                    Me.ImporteFinalField = value
                    Me.RaisePropertyChanged("ImporteFinal")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Not IsRequired, so a message without this element leaves Descripcion as Nothing. A
        ''' Nothing value is also left out when the object is serialized.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property Descripcion() As String
            Get
                Return Me.DescripcionField
            End Get
            Set
                ' String properties compare references, not text. A new string instance with the
                ' same characters is still stored and raises PropertyChanged. Assigning Nothing
                ' over Nothing does nothing.
                If (Object.ReferenceEquals(Me.DescripcionField, value) <> true) Then
                    Me.DescripcionField = value
                    Me.RaisePropertyChanged("Descripcion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property Estatus() As String
            Get
                Return Me.EstatusField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EstatusField, value) <> true) Then
                    Me.EstatusField = value
                    Me.RaisePropertyChanged("Estatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property UsuarioNombre() As String
            Get
                Return Me.UsuarioNombreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsuarioNombreField, value) <> true) Then
                    Me.UsuarioNombreField = value
                    Me.RaisePropertyChanged("UsuarioNombre")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Vendido and VendidoEfectivo are separate required totals; no code here relates one to
        ''' the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property Vendido() As Double
            Get
                Return Me.VendidoField
            End Get
            Set
                If (Me.VendidoField.Equals(value) <> true) Then
                    Me.VendidoField = value
                    Me.RaisePropertyChanged("Vendido")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property VendidoEfectivo() As Double
            Get
                Return Me.VendidoEfectivoField
            End Get
            Set
                If (Me.VendidoEfectivoField.Equals(value) <> true) Then
                    Me.VendidoEfectivoField = value
                    Me.RaisePropertyChanged("VendidoEfectivo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property Retirado() As Double
            Get
                Return Me.RetiradoField
            End Get
            Set
                If (Me.RetiradoField.Equals(value) <> true) Then
                    Me.RetiradoField = value
                    Me.RaisePropertyChanged("Retirado")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property Ingresado() As Double
            Get
                Return Me.IngresadoField
            End Get
            Set
                If (Me.IngresadoField.Equals(value) <> true) Then
                    Me.IngresadoField = value
                    Me.RaisePropertyChanged("Ingresado")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per effective property change, carrying the property's name as a literal
        ''' string. Renaming a property without also changing that string leaves listeners waiting
        ''' for the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after assigning the field, so a handler that reads the property
        ''' back sees the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates for the
            ' event. Copying it to a local means a handler removed on another thread between the
            ' check and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, nothing is allocated or called.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ClsMovimientosCajaWS", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ClsMovimientosCajaWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key of the movement itself, separate from the CveCorte it carries.
        ''' </summary>
        Private CveMovimientoField As Integer
        
        Private CveCorteField As Integer
        
        Private ImporteField As Double
        
        Private DescripcionField As String
        
        Private TipoMovimientoField As String
        
        ''' <summary>
        ''' CveMovimiento has no Order, so it is written first, followed by CveCorte (1), Importe
        ''' (2), Descripcion (3) and TipoMovimiento (4).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CveMovimiento() As Integer
            Get
                Return Me.CveMovimientoField
            End Get
            Set
                If (Me.CveMovimientoField.Equals(value) <> true) Then
                    Me.CveMovimientoField = value
                    Me.RaisePropertyChanged("CveMovimiento")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property CveCorte() As Integer
            Get
                Return Me.CveCorteField
            End Get
            Set
                ' The same value-equality guard as the other Integer properties, so repeated
                ' assignment of one key raises a single event.
                If (Me.CveCorteField.Equals(value) <> true) Then
                    Me.CveCorteField = value
                    Me.RaisePropertyChanged("CveCorte")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property Importe() As Double
            Get
                Return Me.ImporteField
            End Get
            Set
                ' Importe is a Double compared with Equals, so NaN and signed-zero assignments
                ' behave as in the corte record.
                If (Me.ImporteField.Equals(value) <> true) Then
                    Me.ImporteField = value
                    Me.RaisePropertyChanged("Importe")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional on the wire and omitted from output when Nothing, like the other String members
        ''' of this type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Descripcion() As String
            Get
                Return Me.DescripcionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescripcionField, value) <> true) Then
                    Me.DescripcionField = value
                    Me.RaisePropertyChanged("Descripcion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property TipoMovimiento() As String
            Get
                Return Me.TipoMovimientoField
            End Get
            Set
                ' Compared by reference, so a new string instance with the same text as the stored
                ' TipoMovimiento still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.TipoMovimientoField, value) <> true) Then
                    Me.TipoMovimientoField = value
                    Me.RaisePropertyChanged("TipoMovimiento")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a listener attached to one record hears nothing
        ''' from the others.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A per-class copy of the same notification pattern; changes here do not reach the other
        ''' two classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ClsVtaVentasPagoWS", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ClsVtaVentasPagoWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only Integer in this record. Unlike the other two types, it has no key of its own
        ''' beside CveCorte.
        ''' </summary>
        Private CveCorteField As Integer
        
        Private MetodoPagoField As String
        
        Private ImporteField As Double
        
        ''' <summary>
        ''' CveCorte and MetodoPago both lack an Order, so they are written first, alphabetically,
        ''' before Importe with Order 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CveCorte() As Integer
            Get
                Return Me.CveCorteField
            End Get
            Set
                If (Me.CveCorteField.Equals(value) <> true) Then
                    Me.CveCorteField = value
                    Me.RaisePropertyChanged("CveCorte")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The only member of this type that may be absent. A missing or Nothing MetodoPago is not
        ''' an error when deserializing, and it is omitted when serializing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property MetodoPago() As String
            Get
                Return Me.MetodoPagoField
            End Get
            Set
                ' Reference comparison again: reassigning an equal but separate string for
                ' MetodoPago notifies listeners even though the text is unchanged.
                If (Object.ReferenceEquals(Me.MetodoPagoField, value) <> true) Then
                    Me.MetodoPagoField = value
                    Me.RaisePropertyChanged("MetodoPago")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property Importe() As Double
            Get
                Return Me.ImporteField
            End Get
            Set
                ' Only a value that Double.Equals reports as different updates Importe and
                ' notifies, for example 10.5 replaced by 12.0.
                If (Me.ImporteField.Equals(value) <> true) Then
                    Me.ImporteField = value
                    Me.RaisePropertyChanged("Importe")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same guarded invoke as the other classes. It is Protected, so subclasses and further
        ''' Partial parts of this class can raise notifications for other members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
