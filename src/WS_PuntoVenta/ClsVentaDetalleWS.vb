' Carries one line item of a sale between the point-of-sale client and a web service as a data
' contract, and tells listeners when its values change. Each public property wraps a private
' backing field. Its setter compares the new value with the stored one, and only when they differ
' does it store the value and call RaisePropertyChanged with the property's name, which fires
' PropertyChanged. The serializer reads and writes through the properties, so deserializing also
' goes through these setters. Instances of this type are the elements of ClsVentaWS.Detalle.
Option Strict On

Imports System.Runtime.Serialization

Namespace WS_PuntoVenta

    ''' <summary>
    ''' The serializer matches XML elements by this contract name and namespace, not by the VB class
    ''' name.
    ''' </summary>
    <DataContract([Namespace]:="http://tempuri.org/", Name:="ClsVentaDetalleWS"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")> _
    Public Class ClsVentaDetalleWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' With no Order, this member sorts ahead of every ordered member, so CveVenta is written
        ''' first and CvePS through Codigo follow by ascending Order 1 to 15. IsRequired makes
        ''' deserialization fail when the element is absent.
        ''' </summary>
        <DataMember(IsRequired:=True)> _
        Public Property CveVenta As Integer
            Get
                Return Me.CveVentaField
            End Get
            Set
                ' Integer.Equals compares values, so assigning the current value again (5 over 5)
                ' stores nothing and raises no event. Every value-type setter in the class follows
                ' this pattern.
                If (Me.CveVentaField.Equals(value) <> True) Then
                    Me.CveVentaField = value
                    Me.RaisePropertyChanged("CveVenta")
                End If
            End Set
        End Property
        Private CveVentaField As Integer

        <DataMember(IsRequired:=True, Order:=1)> _
        Public Property CvePS As Integer
            Get
                Return Me.CvePSField
            End Get
            Set
                If (Me.CvePSField.Equals(value) <> True) Then
                    Me.CvePSField = value
                    Me.RaisePropertyChanged("CvePS")
                End If
            End Set
        End Property
        Private CvePSField As Integer

        <DataMember(IsRequired:=True, Order:=2)> _
        Public Property Cantidad As Double
            Get
                Return Me.CantidadField
            End Get
            Set
                ' Double.Equals is exact and treats NaN as equal to NaN. Writing NaN over a stored
                ' NaN raises nothing, while 2.5 replacing 2.5000001 does raise an event, because
                ' no tolerance is applied.
                If (Me.CantidadField.Equals(value) <> True) Then
                    Me.CantidadField = value
                    Me.RaisePropertyChanged("Cantidad")
                End If
            End Set
        End Property
        Private CantidadField As Double

        <DataMember(IsRequired:=True, Order:=3)> _
        Public Property CveUnidadMedida As Integer
            Get
                Return Me.CveUnidadMedidaField
            End Get
            Set
                If (Me.CveUnidadMedidaField.Equals(value) <> True) Then
                    Me.CveUnidadMedidaField = value
                    Me.RaisePropertyChanged("CveUnidadMedida")
                End If
            End Set
        End Property
        Private CveUnidadMedidaField As Integer

        <DataMember(IsRequired:=True, Order:=4)> _
        Public Property PU As Double
            Get
                Return Me.PUField
            End Get
            Set
                If (Me.PUField.Equals(value) <> True) Then
                    Me.PUField = value
                    Me.RaisePropertyChanged("PU")
                End If
            End Set
        End Property
        Private PUField As Double

        <DataMember(IsRequired:=True, Order:=5)> _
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

        <DataMember(IsRequired:=True, Order:=6)> _
        Public Property TotalIVA As Double
            Get
                Return Me.TotalIVAField
            End Get
            Set
                If (Me.TotalIVAField.Equals(value) <> True) Then
                    Me.TotalIVAField = value
                    Me.RaisePropertyChanged("TotalIVA")
                End If
            End Set
        End Property
        Private TotalIVAField As Double

        <DataMember(IsRequired:=True, Order:=7)> _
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

        ''' <summary>
        ''' EmitDefaultValue False leaves the element out while the string is Nothing, so an absent
        ''' Observaciones deserializes to Nothing. An empty string is still written.
        ''' </summary>
        <DataMember(EmitDefaultValue:=False, Order:=8)> _
        Public Property Observaciones As String
            Get
                Return Me.ObservacionesField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. A different String object holding
                ' the same characters is stored and raises PropertyChanged. Only the very same
                ' reference, or Nothing over Nothing, is skipped.
                If (Object.ReferenceEquals(Me.ObservacionesField, value) <> True) Then
                    Me.ObservacionesField = value
                    Me.RaisePropertyChanged("Observaciones")
                End If
            End Set
        End Property
        Private ObservacionesField As String

        <DataMember(IsRequired:=True, Order:=9)> _
        Public Property Oferta As Double
            Get
                Return Me.OfertaField
            End Get
            Set
                If (Me.OfertaField.Equals(value) <> True) Then
                    Me.OfertaField = value
                    Me.RaisePropertyChanged("Oferta")
                End If
            End Set
        End Property
        Private OfertaField As Double

        <DataMember(IsRequired:=True, Order:=10)> _
        Public Property PrecioFinal As Double
            Get
                Return Me.PrecioFinalField
            End Get
            Set
                If (Me.PrecioFinalField.Equals(value) <> True) Then
                    Me.PrecioFinalField = value
                    Me.RaisePropertyChanged("PrecioFinal")
                End If
            End Set
        End Property
        Private PrecioFinalField As Double

        <DataMember(IsRequired:=True, Order:=11)> _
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

        <DataMember(IsRequired:=True, Order:=12)> _
        Public Property TipoDescuento As Integer
            Get
                Return Me.TipoDescuentoField
            End Get
            Set
                If (Me.TipoDescuentoField.Equals(value) <> True) Then
                    Me.TipoDescuentoField = value
                    Me.RaisePropertyChanged("TipoDescuento")
                End If
            End Set
        End Property
        Private TipoDescuentoField As Integer

        <DataMember(IsRequired:=True, Order:=13)> _
        Public Property CveSubProyecto As Integer
            Get
                Return Me.CveSubProyectoField
            End Get
            Set
                If (Me.CveSubProyectoField.Equals(value) <> True) Then
                    Me.CveSubProyectoField = value
                    Me.RaisePropertyChanged("CveSubProyecto")
                End If
            End Set
        End Property
        Private CveSubProyectoField As Integer

        <DataMember(EmitDefaultValue:=False, Order:=14)> _
        Public Property PS As String
            Get
                Return Me.PSField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PSField, value) <> True) Then
                    Me.PSField = value
                    Me.RaisePropertyChanged("PS")
                End If
            End Set
        End Property
        Private PSField As String

        <DataMember(EmitDefaultValue:=False, Order:=15)> _
        Public Property Codigo As String
            Get
                Return Me.CodigoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodigoField, value) <> True) Then
                    Me.CodigoField = value
                    Me.RaisePropertyChanged("Codigo")
                End If
            End Set
        End Property
        Private CodigoField As String

        ''' <summary>
        ''' Handlers run synchronously inside the setter, after the field has been updated, so a
        ''' handler that reads the property sees the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own members. In VB,
        ''' RaiseEvent does nothing when no handler is attached, so the setters can call it before
        ''' any listener exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
