' Carries a whole sale between the point-of-sale client and a web service as a data contract. This
' covers header amounts, currency, payment fields, dates, user and company keys, generic text,
' number and date-text members, the line items in Detalle and the entries in MetodoPago. Every
' property stores into a private backing field and, only when the value differs, calls
' RaisePropertyChanged, which raises PropertyChanged for listeners. Replacing Detalle or
' MetodoPago notifies on this object. Changes inside those collections do not: the line items
' report their own changes through ClsVentaDetalleWS.
Option Strict On

Imports System.Runtime.Serialization
Imports System.Collections.ObjectModel

Namespace WS_PuntoVenta

    ''' <summary>
    ''' The order of the attributes inside the brackets has no effect. The serializer matches on the
    ''' contract name and namespace given here, not on the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     DataContract([Namespace]:="http://tempuri.org/", Name:="ClsVentaWS"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class ClsVentaWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' CveVenta and TipoDocto have no Order, so they form the default group written before all
        ''' ordered members, sorted alphabetically within it. The wire sequence is CveVenta,
        ''' TipoDocto, then FolioFact at Order 2 and upward. No member uses Order 1, so a member
        ''' added at Order 1 would land between TipoDocto and FolioFact.
        ''' </summary>
        <DataMember(IsRequired:=True)> _
        Public Property CveVenta As Integer
            Get
                Return Me.CveVentaField
            End Get
            Set
                ' Value-type Equals compares contents, so assigning the stored key again raises
                ' nothing. This comparison is the only guard against redundant notifications.
                If (Me.CveVentaField.Equals(value) <> True) Then
                    Me.CveVentaField = value
                    Me.RaisePropertyChanged("CveVenta")
                End If
            End Set
        End Property
        Private CveVentaField As Integer

        ''' <summary>
        ''' Neither required nor ordered. While Nothing it is omitted from the message, and an
        ''' absent element deserializes back to Nothing.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False)> _
        Public Property TipoDocto As String
            Get
                Return Me.TipoDoctoField
            End Get
            Set
                ' The identity check treats a new String with equal text, such as one rebuilt from
                ' user input, as a change, so it stores it and notifies.
                If (Object.ReferenceEquals(Me.TipoDoctoField, value) <> True) Then
                    Me.TipoDoctoField = value
                    Me.RaisePropertyChanged("TipoDocto")
                End If
            End Set
        End Property
        Private TipoDoctoField As String

        ''' <summary>
        ''' IsRequired only checks that the element is present when reading. When writing, an
        ''' Integer that was never assigned simply goes out as 0.
        ''' </summary>
        <DataMember(IsRequired:=True, Order:=2)> _
        Public Property FolioFact As Integer
            Get
                Return Me.FolioFactField
            End Get
            Set
                If (Me.FolioFactField.Equals(value) <> True) Then
                    Me.FolioFactField = value
                    Me.RaisePropertyChanged("FolioFact")
                End If
            End Set
        End Property
        Private FolioFactField As Integer

        <DataMember(IsRequired:=True, Order:=3)> _
        Public Property CveCliente As Integer
            Get
                Return Me.CveClienteField
            End Get
            Set
                If (Me.CveClienteField.Equals(value) <> True) Then
                    Me.CveClienteField = value
                    Me.RaisePropertyChanged("CveCliente")
                End If
            End Set
        End Property
        Private CveClienteField As Integer

        <DataMember(IsRequired:=True, Order:=4)> _
        Public Property CveClienteSucursal As Integer
            Get
                Return Me.CveClienteSucursalField
            End Get
            Set
                If (Me.CveClienteSucursalField.Equals(value) <> True) Then
                    Me.CveClienteSucursalField = value
                    Me.RaisePropertyChanged("CveClienteSucursal")
                End If
            End Set
        End Property
        Private CveClienteSucursalField As Integer

        ''' <summary>
        ''' No relation between SubTotal, Descuento, Amortizacion, IVA, RetIVA, RetISR and Total is
        ''' enforced here. Each is set independently and serialized exactly as assigned.
        ''' </summary>
        <DataMember(IsRequired:=True, Order:=5)> _
        Public Property SubTotal As Double
            Get
                Return Me.SubTotalField
            End Get
            Set
                ' Double.Equals is exact with no tolerance. 100.0 followed by 100.00000001
                ' notifies, NaN over NaN does not, and 0.0 over -0.0 does not either because they
                ' compare equal, so the field keeps the old sign.
                If (Me.SubTotalField.Equals(value) <> True) Then
                    Me.SubTotalField = value
                    Me.RaisePropertyChanged("SubTotal")
                End If
            End Set
        End Property
        Private SubTotalField As Double

        <DataMember(IsRequired:=True, Order:=6)> _
        Public Property Descuento As Double
            Get
                Return Me.DescuentoField
            End Get
            Set
                If (Me.DescuentoField.Equals(value) <> True) Then
                    Me.DescuentoField = value
                    Me.RaisePropertyChanged("Descuento")
                End If
            End Set
        End Property
        Private DescuentoField As Double

        <DataMember(IsRequired:=True, Order:=7)> _
        Public Property Amortizacion As Double
            Get
                Return Me.AmortizacionField
            End Get
            Set
                If (Me.AmortizacionField.Equals(value) <> True) Then
                    Me.AmortizacionField = value
                    Me.RaisePropertyChanged("Amortizacion")
                End If
            End Set
        End Property
        Private AmortizacionField As Double

        <DataMember(IsRequired:=True, Order:=8)> _
        Public Property IVA As Double
            Get
                Return Me.IVAField
            End Get
            Set
                If (Me.IVAField.Equals(value) <> True) Then
                    Me.IVAField = value
                    Me.RaisePropertyChanged("IVA")
                End If
            End Set
        End Property
        Private IVAField As Double

        <DataMember(IsRequired:=True, Order:=9)> _
        Public Property RetIVA As Double
            Get
                Return Me.RetIVAField
            End Get
            Set
                If (Me.RetIVAField.Equals(value) <> True) Then
                    Me.RetIVAField = value
                    Me.RaisePropertyChanged("RetIVA")
                End If
            End Set
        End Property
        Private RetIVAField As Double

        <DataMember(IsRequired:=True, Order:=10)> _
        Public Property RetISR As Double
            Get
                Return Me.RetISRField
            End Get
            Set
                If (Me.RetISRField.Equals(value) <> True) Then
                    Me.RetISRField = value
                    Me.RaisePropertyChanged("RetISR")
                End If
            End Set
        End Property
        Private RetISRField As Double

        <DataMember(IsRequired:=True, Order:=11)> _
        Public Property Total As Double
            Get
                Return Me.TotalField
            End Get
            Set
                If (Me.TotalField.Equals(value) <> True) Then
                    Me.TotalField = value
                    Me.RaisePropertyChanged("Total")
                End If
            End Set
        End Property
        Private TotalField As Double

        <DataMember(IsRequired:=True, Order:=12)> _
        Public Property CveMoneda As Integer
            Get
                Return Me.CveMonedaField
            End Get
            Set
                If (Me.CveMonedaField.Equals(value) <> True) Then
                    Me.CveMonedaField = value
                    Me.RaisePropertyChanged("CveMoneda")
                End If
            End Set
        End Property
        Private CveMonedaField As Integer

        ''' <summary>
        ''' Required like the other amounts, so an unset TipoCambio is sent as 0 rather than
        ''' omitted.
        ''' </summary>
        <DataMember(IsRequired:=True, Order:=13)> _
        Public Property TipoCambio As Double
            Get
                Return Me.TipoCambioField
            End Get
            Set
                If (Me.TipoCambioField.Equals(value) <> True) Then
                    Me.TipoCambioField = value
                    Me.RaisePropertyChanged("TipoCambio")
                End If
            End Set
        End Property
        Private TipoCambioField As Double

        <DataMember(IsRequired:=True, Order:=14)> _
        Public Property CveMetodoPago As Integer
            Get
                Return Me.CveMetodoPagoField
            End Get
            Set
                If (Me.CveMetodoPagoField.Equals(value) <> True) Then
                    Me.CveMetodoPagoField = value
                    Me.RaisePropertyChanged("CveMetodoPago")
                End If
            End Set
        End Property
        Private CveMetodoPagoField As Integer

        <DataMember(IsRequired:=True, Order:=15)> _
        Public Property CondicionesPago As Integer
            Get
                Return Me.CondicionesPagoField
            End Get
            Set
                If (Me.CondicionesPagoField.Equals(value) <> True) Then
                    Me.CondicionesPagoField = value
                    Me.RaisePropertyChanged("CondicionesPago")
                End If
            End Set
        End Property
        Private CondicionesPagoField As Integer

        <DataMember(IsRequired:=True, Order:=16)> _
        Public Property FormaPago As Integer
            Get
                Return Me.FormaPagoField
            End Get
            Set
                If (Me.FormaPagoField.Equals(value) <> True) Then
                    Me.FormaPagoField = value
                    Me.RaisePropertyChanged("FormaPago")
                End If
            End Set
        End Property
        Private FormaPagoField As Integer

        <DataMember(IsRequired:=True, Order:=17)> _
        Public Property Fecha As Date
            Get
                Return Me.FechaField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. Assigning a value with the
                ' same tick count but a different Kind counts as no change: the field keeps its
                ' old Kind and no event fires. The kept Kind matters because the serializer writes
                ' Utc, Local and Unspecified values with different offset suffixes.
                If (Me.FechaField.Equals(value) <> True) Then
                    Me.FechaField = value
                    Me.RaisePropertyChanged("Fecha")
                End If
            End Set
        End Property
        Private FechaField As Date

        <DataMember(EmitDefaultValue:=False, Order:=18)> _
        Public Property MotivoDescuento As String
            Get
                Return Me.MotivoDescuentoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MotivoDescuentoField, value) <> True) Then
                    Me.MotivoDescuentoField = value
                    Me.RaisePropertyChanged("MotivoDescuento")
                End If
            End Set
        End Property
        Private MotivoDescuentoField As String

        ''' <summary>
        ''' MotivoDescuento and Observaciones are optional text and are dropped from the message
        ''' while Nothing.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False, Order:=19)> _
        Public Property Observaciones As String
            Get
                Return Me.ObservacionesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ObservacionesField, value) <> True) Then
                    Me.ObservacionesField = value
                    Me.RaisePropertyChanged("Observaciones")
                End If
            End Set
        End Property
        Private ObservacionesField As String

        ''' <summary>
        ''' Required, so a FechaEjecucion that was never assigned goes out as Date.MinValue instead
        ''' of being omitted.
        ''' </summary>
        <DataMember(IsRequired:=True, Order:=20)> _
        Public Property FechaEjecucion As Date
            Get
                Return Me.FechaEjecucionField
            End Get
            Set
                If (Me.FechaEjecucionField.Equals(value) <> True) Then
                    Me.FechaEjecucionField = value
                    Me.RaisePropertyChanged("FechaEjecucion")
                End If
            End Set
        End Property
        Private FechaEjecucionField As Date

        <DataMember(IsRequired:=True, Order:=21)> _
        Public Property CveVendedor As Integer
            Get
                Return Me.CveVendedorField
            End Get
            Set
                If (Me.CveVendedorField.Equals(value) <> True) Then
                    Me.CveVendedorField = value
                    Me.RaisePropertyChanged("CveVendedor")
                End If
            End Set
        End Property
        Private CveVendedorField As Integer

        <DataMember(IsRequired:=True, Order:=22)> _
        Public Property CveSucursalEjecucion As Integer
            Get
                Return Me.CveSucursalEjecucionField
            End Get
            Set
                If (Me.CveSucursalEjecucionField.Equals(value) <> True) Then
                    Me.CveSucursalEjecucionField = value
                    Me.RaisePropertyChanged("CveSucursalEjecucion")
                End If
            End Set
        End Property
        Private CveSucursalEjecucionField As Integer

        ''' <summary>
        ''' Alfa1 to Alfa3 are optional text at Orders 23 to 25, and each is dropped from the
        ''' message while Nothing.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False, Order:=23)> _
        Public Property Alfa1 As String
            Get
                Return Me.Alfa1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Alfa1Field, value) <> True) Then
                    Me.Alfa1Field = value
                    Me.RaisePropertyChanged("Alfa1")
                End If
            End Set
        End Property
        Private Alfa1Field As String

        <DataMember(EmitDefaultValue:=False, Order:=24)> _
        Public Property Alfa2 As String
            Get
                Return Me.Alfa2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Alfa2Field, value) <> True) Then
                    Me.Alfa2Field = value
                    Me.RaisePropertyChanged("Alfa2")
                End If
            End Set
        End Property
        Private Alfa2Field As String

        <DataMember(EmitDefaultValue:=False, Order:=25)> _
        Public Property Alfa3 As String
            Get
                Return Me.Alfa3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Alfa3Field, value) <> True) Then
                    Me.Alfa3Field = value
                    Me.RaisePropertyChanged("Alfa3")
                End If
            End Set
        End Property
        Private Alfa3Field As String

        ''' <summary>
        ''' Unlike the Alfa members, Num1 to Num3 are required. All three always appear in an
        ''' outgoing message, as 0 when never set, and an incoming message missing any of them fails
        ''' to deserialize.
        ''' </summary>
        <DataMember(IsRequired:=True, Order:=26)> _
        Public Property Num1 As Double
            Get
                Return Me.Num1Field
            End Get
            Set
                If (Me.Num1Field.Equals(value) <> True) Then
                    Me.Num1Field = value
                    Me.RaisePropertyChanged("Num1")
                End If
            End Set
        End Property
        Private Num1Field As Double

        <DataMember(IsRequired:=True, Order:=27)> _
        Public Property Num2 As Double
            Get
                Return Me.Num2Field
            End Get
            Set
                If (Me.Num2Field.Equals(value) <> True) Then
                    Me.Num2Field = value
                    Me.RaisePropertyChanged("Num2")
                End If
            End Set
        End Property
        Private Num2Field As Double

        <DataMember(IsRequired:=True, Order:=28)> _
        Public Property Num3 As Double
            Get
                Return Me.Num3Field
            End Get
            Set
                If (Me.Num3Field.Equals(value) <> True) Then
                    Me.Num3Field = value
                    Me.RaisePropertyChanged("Num3")
                End If
            End Set
        End Property
        Private Num3Field As Double

        ''' <summary>
        ''' Fech1 to Fech3 are typed as String, not Date, so no date parsing or Kind handling
        ''' happens here. Any assigned text travels unchanged, and Nothing is omitted.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False, Order:=29)> _
        Public Property Fech1 As String
            Get
                Return Me.Fech1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Fech1Field, value) <> True) Then
                    Me.Fech1Field = value
                    Me.RaisePropertyChanged("Fech1")
                End If
            End Set
        End Property
        Private Fech1Field As String

        <DataMember(EmitDefaultValue:=False, Order:=30)> _
        Public Property Fech2 As String
            Get
                Return Me.Fech2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Fech2Field, value) <> True) Then
                    Me.Fech2Field = value
                    Me.RaisePropertyChanged("Fech2")
                End If
            End Set
        End Property
        Private Fech2Field As String

        <DataMember(EmitDefaultValue:=False, Order:=31)> _
        Public Property Fech3 As String
            Get
                Return Me.Fech3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Fech3Field, value) <> True) Then
                    Me.Fech3Field = value
                    Me.RaisePropertyChanged("Fech3")
                End If
            End Set
        End Property
        Private Fech3Field As String

        ''' <summary>
        ''' CveUsuario, CveCorte and CveEmpresa are required Integers with the same notification
        ''' rule as the other keys.
        ''' </summary>
        <DataMember(IsRequired:=True, Order:=32)> _
        Public Property CveUsuario As Integer
            Get
                Return Me.CveUsuarioField
            End Get
            Set
                If (Me.CveUsuarioField.Equals(value) <> True) Then
                    Me.CveUsuarioField = value
                    Me.RaisePropertyChanged("CveUsuario")
                End If
            End Set
        End Property
        Private CveUsuarioField As Integer

        <DataMember(IsRequired:=True, Order:=33)> _
        Public Property CveCorte As Integer
            Get
                Return Me.CveCorteField
            End Get
            Set
                If (Me.CveCorteField.Equals(value) <> True) Then
                    Me.CveCorteField = value
                    Me.RaisePropertyChanged("CveCorte")
                End If
            End Set
        End Property
        Private CveCorteField As Integer

        <DataMember(IsRequired:=True, Order:=34)> _
        Public Property CveEmpresa As Integer
            Get
                Return Me.CveEmpresaField
            End Get
            Set
                If (Me.CveEmpresaField.Equals(value) <> True) Then
                    Me.CveEmpresaField = value
                    Me.RaisePropertyChanged("CveEmpresa")
                End If
            End Set
        End Property
        Private CveEmpresaField As Integer

        ''' <summary>
        ''' Nothing creates this collection here, so it stays Nothing until assigned and is then
        ''' left out of the message. Replacing it raises PropertyChanged("Detalle"), but adding,
        ''' removing or editing items in the current collection does not. Listeners need the
        ''' collection's CollectionChanged event and each item's PropertyChanged for those.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False, Order:=35)> _
        Public Property Detalle As ObservableCollection(Of ClsVentaDetalleWS)
            Get
                Return Me.DetalleField
            End Get
            Set
                ' Assigning the same collection instance back is skipped even if its contents
                ' changed, so re-setting it cannot force a refresh.
                If (Object.ReferenceEquals(Me.DetalleField, value) = False) Then
                    Me.DetalleField = value
                    Me.RaisePropertyChanged("Detalle")
                End If
            End Set
        End Property
        Private DetalleField As ObservableCollection(Of ClsVentaDetalleWS)

        ''' <summary>
        ''' Follows the same rule as Detalle: only replacing the collection notifies on this object,
        ''' and a Nothing collection is omitted.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False, Order:=36)> _
        Public Property MetodoPago As ObservableCollection(Of ClsMetodosPagoWS)
            Get
                Return Me.MetodoPagoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetodoPagoField, value) = False) Then
                    Me.MetodoPagoField = value
                    Me.RaisePropertyChanged("MetodoPago")
                End If
            End Set
        End Property
        Private MetodoPagoField As ObservableCollection(Of ClsMetodosPagoWS)

        ''' <summary>
        ''' Handlers run synchronously on the thread that called the setter, after the backing field
        ''' already holds the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each call builds a new PropertyChangedEventArgs from the literal name passed by the
        ''' setter. Renaming a property without changing its string leaves listeners watching the
        ''' old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
