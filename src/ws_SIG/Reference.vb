' Defines the XML shapes used to talk to a web service: a user record and a set of classes that
' carry the results of asynchronous calls. Each completion class takes a results array, any
' exception, a cancellation flag and caller state from its creator. Its Result property first
' rethrows a stored error or cancellation and only then casts element 0 of the array to the
' expected type. UsuarioWs raises PropertyChanged after each setter stores its value, so bound
' views can refresh. The classes share no state; each keeps the array reference it was given
' rather than a copy.
Option Strict On
Option Explicit On


Namespace ws_SIG

    ''' <summary>
    ''' The XmlType namespace scopes the element names, so it must match the namespace the service
    ''' uses for this type or the elements will not be recognised during deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UsuarioWs
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields are read and written only through the matching properties below, which is
        ''' what keeps change notification consistent.
        ''' </summary>
        Private cveUsuarioField As Integer

        Private nombreField As String

        Private cveRolField As Integer

        Private rolField As String

        Private cveEmpresaField As Integer

        Private empresaField As String

        ''' <summary>
        ''' Order fixes the element sequence in the XML, from CveUsuario (0) to Empresa (5);
        ''' changing these numbers changes the sequence the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CveUsuario() As Integer
            Get
                Return Me.cveUsuarioField
            End Get
            Set
                Me.cveUsuarioField = value
                ' Notification fires on every assignment, even when the value is unchanged;
                ' setting CveUsuario to 5 twice raises the event twice.
                Me.RaisePropertyChanged("CveUsuario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CveRol() As Integer
            Get
                Return Me.cveRolField
            End Get
            Set
                Me.cveRolField = value
                Me.RaisePropertyChanged("CveRol")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Rol() As String
            Get
                Return Me.rolField
            End Get
            Set
                Me.rolField = value
                Me.RaisePropertyChanged("Rol")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CveEmpresa() As Integer
            Get
                Return Me.cveEmpresaField
            End Get
            Set
                Me.cveEmpresaField = value
                Me.RaisePropertyChanged("CveEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Empresa() As String
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
                Me.RaisePropertyChanged("Empresa")
            End Set
        End Property

        ''' <summary>
        ''' Handlers receive this instance as sender and the property name as given to RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly, because binding consumers compare
        ''' it against the property they watch.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached, RaiseEvent does nothing, so setters work without
            ' subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only index 0 of this array is ever read.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancellation flag and the user state, which
            ' RaiseExceptionIfNecessary checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As UsuarioWs
            Get
                ' Throws a TargetInvocationException wrapping the error when one was stored, or an
                ' InvalidOperationException when the call was cancelled, so no result is returned
                ' from a failed call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing, an element of another type throws
                ' InvalidCastException, and an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),UsuarioWs)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Login2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As UsuarioWs
            Get
                ' Same guard as LoginCompletedEventArgs: error or cancellation is raised before
                ' the array is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UsuarioWs)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TablasGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ArrayOfXElement
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives a Nothing result, so callers should check for it before
                ' use.
                Return CType(Me.results(0),ArrayOfXElement)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProsTablasGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ArrayOfXElement
            Get
                ' The guard runs first, so a failed call never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ArrayOfXElement)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ImageUploadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting an Object to Integer in VB maps Nothing to 0, so a missing value and
                ' a real 0 look the same to the caller. A boxed value of another numeric type, or
                ' a numeric string, is converted rather than rejected.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProspectoAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Same conversion as ImageUploadCompletedEventArgs; for example, a boxed Long 7
                ' becomes 7, and an absent value becomes 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
End Namespace
