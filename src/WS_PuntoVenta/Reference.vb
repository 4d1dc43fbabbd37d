Option Strict On
Option Explicit On


Namespace WS_PuntoVenta
    
    ''' <summary>
    ''' Wire contract for a company record. The serializer matches elements by this contract name
    ''' and namespace, so both must equal what the service emits. The class is marked
    ''' tool-generated, and regenerating the service reference rewrites this file.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Empresa", [Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Empresa
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the raw values. Writing a field directly skips PropertyChanged, so
        ''' bound screens keep showing the old value.
        ''' </summary>
        Private CveEmpresaField As Integer
        
        ''' <summary>
        ''' Fields carry no DataMember attribute, so the serializer reads and writes through the
        ''' properties. Renaming a backing field changes nothing on the wire. Renaming a property
        ''' changes its element name unless the attribute sets Name, as EmpresaMember's does.
        ''' </summary>
        Private EmpresaMemberField As String
        
        ''' <summary>
        ''' DireccionField and the other String fields start as Nothing. An instance sent without
        ''' any assignments omits every optional text element and writes only the required
        ''' value-type members.
        ''' </summary>
        Private DireccionField As String
        
        Private NoExtField As String
        
        Private NoIntField As String
        
        Private ColoniaField As String
        
        Private CiudadField As String
        
        Private EstadoField As String
        
        ''' <summary>
        ''' CPField starts at 0. Since CP is required, a record with no postal code set still sends
        ''' the element with 0 rather than leaving it out.
        ''' </summary>
        Private CPField As Integer
        
        Private RFCField As String
        
        Private RegistroPatronalField As String
        
        Private TelefonoField As String
        
        Private ContactoField As String
        
        Private MailField As String
        
        Private TipoFacturacionField As String
        
        ''' <summary>
        ''' The ñ here and in BIContraseñaField is part of the identifiers and of the wire names
        ''' taken from them. The file has to stay in an encoding that keeps the character, or those
        ''' element names change.
        ''' </summary>
        Private ContraseñaKeyField As String
        
        Private ArchivoKeyField As String
        
        Private ArchivoCerField As String
        
        Private ArchivoPfxField As String
        
        Private BIUsuarioField As String
        
        Private BIContraseñaField As String
        
        Private BannerField As String
        
        Private FacturaProduccionField As Boolean
        
        Private FechaIngField As Date
        
        ''' <summary>
        ''' CveUsuarioField and CveEmpresaField are separate Integers, and nothing in this class
        ''' ties one to the other.
        ''' </summary>
        Private CveUsuarioField As Integer
        
        Private SendMailField As String
        
        Private SendMailPasswordField As String
        
        Private SendMailServerField As String
        
        Private SendMailPuertoField As Integer
        
        Private SendMailSSLField As Boolean
        
        Private UsuarioField As String
        
        Private MostrarRetIVAField As Boolean
        
        Private MostrarRetISRField As Boolean
        
        Private RegimenField As String
        
        ''' <summary>
        ''' EstatusFacturacionField and EstatusField are separate flags. Each setter raises only its
        ''' own property name, so a screen bound to one does not refresh when the other changes.
        ''' </summary>
        Private EstatusFacturacionField As Boolean
        
        Private EstatusField As Boolean
        
        ''' <summary>
        ''' The eight Usa fields start False, so a new instance reports every one of them as off
        ''' until it is set.
        ''' </summary>
        Private UsaContabilidadField As Boolean
        
        Private UsaBancosField As Boolean
        
        Private UsaVentasField As Boolean
        
        Private UsaComprasField As Boolean
        
        Private UsaCxCField As Boolean
        
        Private UsaInventariosField As Boolean
        
        Private UsaRHField As Boolean
        
        Private UsaNominaField As Boolean
        
        ''' <summary>
        ''' The four fields from BDContPAQiField to PwdContPAQiField are plain strings. This class
        ''' makes no connection and does no lookup with them.
        ''' </summary>
        Private BDContPAQiField As String
        
        Private ServerContPAQiField As String
        
        Private UsrContPAQiField As String
        
        Private PwdContPAQiField As String
        
        ''' <summary>
        ''' The Buzon fields have the same shape as the SendMail group: strings plus an Integer
        ''' Puerto and a Boolean SSL. They are separate members, so changing one group leaves the
        ''' other untouched.
        ''' </summary>
        Private Buzon_MailField As String
        
        Private Buzon_ServerField As String
        
        Private Buzon_PuertoField As Integer
        
        Private Buzon_SSLField As Boolean
        
        Private Buzon_USRField As String
        
        Private Buzon_PWDField As String
        
        ''' <summary>
        ''' TimbresField starts at 0, which is the value sent when the count was never assigned.
        ''' </summary>
        Private TimbresField As Integer
        
        ''' <summary>
        ''' The class does not implement IExtensibleDataObject. Elements the service sends beyond
        ''' these members are dropped when read and are not sent back on the next call.
        ''' </summary>
        Private RutaField As String
        
        ''' <summary>
        ''' This member has no Order, and neither does EmpresaMember, so both come before every
        ''' member with Order 2 and up. Between themselves they sort alphabetically by wire name:
        ''' "CveEmpresa" first, then "Empresa". IsRequired means a message without this element
        ''' fails to deserialize. EmitDefaultValue stays on, so 0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CveEmpresa() As Integer
            Get
                ' The serializer calls this getter when it writes the message. Whatever the field
                ' holds at send time goes out as the required CveEmpresa element.
                Return Me.CveEmpresaField
            End Get
            Set
                ' Compares by value, so assigning the same number again raises nothing. Handlers
                ' only see real changes.
                If (Me.CveEmpresaField.Equals(value) <> true) Then
                    ' The field is updated before the event is raised. A handler that reads
                    ' CveEmpresa back from the sender gets the new number, not the old one.
                    Me.CveEmpresaField = value
                    Me.RaisePropertyChanged("CveEmpresa")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' On the wire this member is named "Empresa", not "EmpresaMember". Bindings and the change
        ''' notification still use the property name. With EmitDefaultValue false, a Nothing value
        ''' is left out of the message and reads back as Nothing. An empty string is not a default
        ''' value, so it is sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Name:="Empresa", EmitDefaultValue:=false)>  _
        Public Property EmpresaMember() As String
            Get
                ' Returns Nothing both when the value was never set and when a message omitted the
                ' element. Callers cannot tell these two cases apart from this property.
                Return Me.EmpresaMemberField
            End Get
            Set
                ' Strings are compared by reference, not by content. Setting Nothing over Nothing
                ' is silent. A different instance holding the same text still raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.EmpresaMemberField, value) <> true) Then
                    ' Stores the reference as given, with no trimming or other change, so the text
                    ' that is set is the text that is sent.
                    Me.EmpresaMemberField = value
                    Me.RaisePropertyChanged("EmpresaMember")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Explicit positions start at 2 and only their relative order matters on the wire. A new
        ''' member's Order must put it where the service contract has it, or the element sequence no
        ''' longer matches.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Direccion() As String
            Get
                ' The serializer reads this getter at send time. Nothing here means the Direccion
                ' element is left out of the message entirely.
                Return Me.DireccionField
            End Get
            Set
                ' Setting Nothing over an empty string counts as a change, because the two
                ' references differ. The element then disappears from the next message instead of
                ' being sent empty.
                If (Object.ReferenceEquals(Me.DireccionField, value) <> true) Then
                    Me.DireccionField = value
                    Me.RaisePropertyChanged("Direccion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NoExt is text, so values such as "12B" or "007" keep their letters and leading zeros,
        ''' unlike CP.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property NoExt() As String
            Get
                Return Me.NoExtField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NoExtField, value) <> true) Then
                    Me.NoExtField = value
                    Me.RaisePropertyChanged("NoExt")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NoInt, at Order 4, follows NoExt. The two are independent, and either can be Nothing
        ''' while the other is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property NoInt() As String
            Get
                Return Me.NoIntField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NoIntField, value) <> true) Then
                    Me.NoIntField = value
                    Me.RaisePropertyChanged("NoInt")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places Colonia between NoInt and Ciudad. If a message carries it after Ciudad
        ''' instead, the serializer treats it as out of sequence and does not read it, so the
        ''' property stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property Colonia() As String
            Get
                Return Me.ColoniaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ColoniaField, value) <> true) Then
                    Me.ColoniaField = value
                    Me.RaisePropertyChanged("Colonia")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ciudad and Estado take any text. No list of allowed values is checked here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property Ciudad() As String
            Get
                Return Me.CiudadField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CiudadField, value) <> true) Then
                    Me.CiudadField = value
                    Me.RaisePropertyChanged("Ciudad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property Estado() As String
            Get
                Return Me.EstadoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EstadoField, value) <> true) Then
                    Me.EstadoField = value
                    Me.RaisePropertyChanged("Estado")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The postal code is held as an Integer, so leading zeros are not kept: "01234" travels
        ''' and reads back as 1234. Like the other value-type members it is required and always
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property CP() As Integer
            Get
                Return Me.CPField
            End Get
            Set
                ' Worked example: with CP at 1234, setting 1234 again raises nothing, while
                ' setting 1235 raises one PropertyChanged for "CP".
                If (Me.CPField.Equals(value) <> true) Then
                    Me.CPField = value
                    Me.RaisePropertyChanged("CP")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RFC is stored exactly as given, with no case folding or format check, so "abc" and "ABC"
        ''' count as different values here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property RFC() As String
            Get
                Return Me.RFCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RFCField, value) <> true) Then
                    Me.RFCField = value
                    Me.RaisePropertyChanged("RFC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property RegistroPatronal() As String
            Get
                Return Me.RegistroPatronalField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RegistroPatronalField, value) <> true) Then
                    Me.RegistroPatronalField = value
                    Me.RaisePropertyChanged("RegistroPatronal")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Telefono is text, so spaces, dashes and leading zeros survive. An Integer such as CP
        ''' would drop the leading zeros.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property Telefono() As String
            Get
                Return Me.TelefonoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TelefonoField, value) <> true) Then
                    Me.TelefonoField = value
                    Me.RaisePropertyChanged("Telefono")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Contacto is independent of Mail and Telefono, and this class requires none of the three.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property Contacto() As String
            Get
                Return Me.ContactoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ContactoField, value) <> true) Then
                    Me.ContactoField = value
                    Me.RaisePropertyChanged("Contacto")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Mail takes any string. No address format is checked in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property Mail() As String
            Get
                Return Me.MailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MailField, value) <> true) Then
                    Me.MailField = value
                    Me.RaisePropertyChanged("Mail")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' TipoFacturacion is free text. This class defines no fixed set of allowed values, and it
        ''' compares by reference, not by content.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property TipoFacturacion() As String
            Get
                Return Me.TipoFacturacionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TipoFacturacionField, value) <> true) Then
                    Me.TipoFacturacionField = value
                    Me.RaisePropertyChanged("TipoFacturacion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The wire element name contains ñ and must match the service's spelling character for
        ''' character.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property ContraseñaKey() As String
            Get
                Return Me.ContraseñaKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ContraseñaKeyField, value) <> true) Then
                    Me.ContraseñaKeyField = value
                    Me.RaisePropertyChanged("ContraseñaKey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ArchivoKey, ArchivoCer and ArchivoPfx hold strings only. This class neither opens nor
        ''' checks any file they name or contain.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public Property ArchivoKey() As String
            Get
                Return Me.ArchivoKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ArchivoKeyField, value) <> true) Then
                    Me.ArchivoKeyField = value
                    Me.RaisePropertyChanged("ArchivoKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public Property ArchivoCer() As String
            Get
                Return Me.ArchivoCerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ArchivoCerField, value) <> true) Then
                    Me.ArchivoCerField = value
                    Me.RaisePropertyChanged("ArchivoCer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Property ArchivoPfx() As String
            Get
                Return Me.ArchivoPfxField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ArchivoPfxField, value) <> true) Then
                    Me.ArchivoPfxField = value
                    Me.RaisePropertyChanged("ArchivoPfx")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' BIUsuario and BIContraseña, at Orders 19 and 20, are two independent strings. Either can
        ''' be omitted while the other is sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public Property BIUsuario() As String
            Get
                Return Me.BIUsuarioField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BIUsuarioField, value) <> true) Then
                    Me.BIUsuarioField = value
                    Me.RaisePropertyChanged("BIUsuario")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property BIContraseña() As String
            Get
                Return Me.BIContraseñaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BIContraseñaField, value) <> true) Then
                    Me.BIContraseñaField = value
                    Me.RaisePropertyChanged("BIContraseña")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Banner is stored and sent as given. This class puts no limit on its length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public Property Banner() As String
            Get
                Return Me.BannerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BannerField, value) <> true) Then
                    Me.BannerField = value
                    Me.RaisePropertyChanged("Banner")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required Boolean members are always sent, so False is explicit on the wire. A missing
        ''' element is a deserialization error rather than a default False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property FacturaProduccion() As Boolean
            Get
                Return Me.FacturaProduccionField
            End Get
            Set
                ' Assigning False to a new instance raises nothing, because the field already
                ' holds False. Only True triggers the first notification.
                If (Me.FacturaProduccionField.Equals(value) <> true) Then
                    Me.FacturaProduccionField = value
                    Me.RaisePropertyChanged("FacturaProduccion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An unset Date travels as Date.MinValue, because required members are always written.
        ''' Date.Equals compares ticks only. A value that differs just in Kind counts as unchanged
        ''' and raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=23)>  _
        Public Property FechaIng() As Date
            Get
                Return Me.FechaIngField
            End Get
            Set
                ' Because the test uses Date.Equals, an assignment that matches by ticks but not
                ' by Kind is skipped entirely. The field keeps its old Kind, and the serializer
                ' then writes the date with that old Kind.
                If (Me.FechaIngField.Equals(value) <> true) Then
                    Me.FechaIngField = value
                    Me.RaisePropertyChanged("FechaIng")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' CveUsuario is a required Integer at Order 24 and is written as 0 when unset. No range is
        ''' checked here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=24)>  _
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
        ''' SendMail, SendMailPassword and SendMailServer are three separate optional strings.
        ''' Setting one does not fill in the others, and any left as Nothing is omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public Property SendMail() As String
            Get
                Return Me.SendMailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SendMailField, value) <> true) Then
                    Me.SendMailField = value
                    Me.RaisePropertyChanged("SendMail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public Property SendMailPassword() As String
            Get
                Return Me.SendMailPasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SendMailPasswordField, value) <> true) Then
                    Me.SendMailPasswordField = value
                    Me.RaisePropertyChanged("SendMailPassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=27)>  _
        Public Property SendMailServer() As String
            Get
                Return Me.SendMailServerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SendMailServerField, value) <> true) Then
                    Me.SendMailServerField = value
                    Me.RaisePropertyChanged("SendMailServer")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted, including 0 and negatives. This class checks no port range.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=28)>  _
        Public Property SendMailPuerto() As Integer
            Get
                Return Me.SendMailPuertoField
            End Get
            Set
                ' Worked example: setting 0 on a new instance raises nothing, since 0 is the
                ' field's starting value, while setting 100 raises one change.
                If (Me.SendMailPuertoField.Equals(value) <> true) Then
                    Me.SendMailPuertoField = value
                    Me.RaisePropertyChanged("SendMailPuerto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=29)>  _
        Public Property SendMailSSL() As Boolean
            Get
                Return Me.SendMailSSLField
            End Get
            Set
                ' SendMailSSL starts False. The first True raises a change, and setting True again
                ' raises none.
                If (Me.SendMailSSLField.Equals(value) <> true) Then
                    Me.SendMailSSLField = value
                    Me.RaisePropertyChanged("SendMailSSL")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Usuario is a String at Order 30, separate from the Integer CveUsuario at Order 24, and
        ''' nothing here keeps the two in step.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=30)>  _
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
        ''' MostrarRetIVA and MostrarRetISR are separate required flags at Orders 31 and 32. A
        ''' missing element for either one fails the whole read, not just that member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=31)>  _
        Public Property MostrarRetIVA() As Boolean
            Get
                Return Me.MostrarRetIVAField
            End Get
            Set
                If (Me.MostrarRetIVAField.Equals(value) <> true) Then
                    Me.MostrarRetIVAField = value
                    Me.RaisePropertyChanged("MostrarRetIVA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=32)>  _
        Public Property MostrarRetISR() As Boolean
            Get
                Return Me.MostrarRetISRField
            End Get
            Set
                If (Me.MostrarRetISRField.Equals(value) <> true) Then
                    Me.MostrarRetISRField = value
                    Me.RaisePropertyChanged("MostrarRetISR")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Regimen is free text at Order 33, placed after the two MostrarRet flags and before
        ''' EstatusFacturacion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=33)>  _
        Public Property Regimen() As String
            Get
                Return Me.RegimenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RegimenField, value) <> true) Then
                    Me.RegimenField = value
                    Me.RaisePropertyChanged("Regimen")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=34)>  _
        Public Property EstatusFacturacion() As Boolean
            Get
                Return Me.EstatusFacturacionField
            End Get
            Set
                If (Me.EstatusFacturacionField.Equals(value) <> true) Then
                    Me.EstatusFacturacionField = value
                    Me.RaisePropertyChanged("EstatusFacturacion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: changing Estatus from False to True raises one event named "Estatus". A
        ''' handler that checks only for "EstatusFacturacion" ignores it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=35)>  _
        Public Property Estatus() As Boolean
            Get
                Return Me.EstatusField
            End Get
            Set
                If (Me.EstatusField.Equals(value) <> true) Then
                    Me.EstatusField = value
                    Me.RaisePropertyChanged("Estatus")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UsaContabilidad opens the run of eight required flags. Each one is written as true or
        ''' false on every send, so the service always receives all eight.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=36)>  _
        Public Property UsaContabilidad() As Boolean
            Get
                Return Me.UsaContabilidadField
            End Get
            Set
                If (Me.UsaContabilidadField.Equals(value) <> true) Then
                    Me.UsaContabilidadField = value
                    Me.RaisePropertyChanged("UsaContabilidad")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=37)>  _
        Public Property UsaBancos() As Boolean
            Get
                Return Me.UsaBancosField
            End Get
            Set
                If (Me.UsaBancosField.Equals(value) <> true) Then
                    Me.UsaBancosField = value
                    Me.RaisePropertyChanged("UsaBancos")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=38)>  _
        Public Property UsaVentas() As Boolean
            Get
                Return Me.UsaVentasField
            End Get
            Set
                If (Me.UsaVentasField.Equals(value) <> true) Then
                    Me.UsaVentasField = value
                    Me.RaisePropertyChanged("UsaVentas")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=39)>  _
        Public Property UsaCompras() As Boolean
            Get
                Return Me.UsaComprasField
            End Get
            Set
                If (Me.UsaComprasField.Equals(value) <> true) Then
                    Me.UsaComprasField = value
                    Me.RaisePropertyChanged("UsaCompras")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UsaCxC keeps its mixed case as the wire element name. XML names are case-sensitive, so
        ''' changing the case changes the element the service must match.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=40)>  _
        Public Property UsaCxC() As Boolean
            Get
                Return Me.UsaCxCField
            End Get
            Set
                If (Me.UsaCxCField.Equals(value) <> true) Then
                    Me.UsaCxCField = value
                    Me.RaisePropertyChanged("UsaCxC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=41)>  _
        Public Property UsaInventarios() As Boolean
            Get
                Return Me.UsaInventariosField
            End Get
            Set
                If (Me.UsaInventariosField.Equals(value) <> true) Then
                    Me.UsaInventariosField = value
                    Me.RaisePropertyChanged("UsaInventarios")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UsaRH and UsaNomina are separate flags. Setting one to True does not set the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=42)>  _
        Public Property UsaRH() As Boolean
            Get
                Return Me.UsaRHField
            End Get
            Set
                If (Me.UsaRHField.Equals(value) <> true) Then
                    Me.UsaRHField = value
                    Me.RaisePropertyChanged("UsaRH")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=43)>  _
        Public Property UsaNomina() As Boolean
            Get
                Return Me.UsaNominaField
            End Get
            Set
                If (Me.UsaNominaField.Equals(value) <> true) Then
                    Me.UsaNominaField = value
                    Me.RaisePropertyChanged("UsaNomina")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=44)>  _
        Public Property BDContPAQi() As String
            Get
                Return Me.BDContPAQiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BDContPAQiField, value) <> true) Then
                    Me.BDContPAQiField = value
                    Me.RaisePropertyChanged("BDContPAQi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=45)>  _
        Public Property ServerContPAQi() As String
            Get
                Return Me.ServerContPAQiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServerContPAQiField, value) <> true) Then
                    Me.ServerContPAQiField = value
                    Me.RaisePropertyChanged("ServerContPAQi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=46)>  _
        Public Property UsrContPAQi() As String
            Get
                Return Me.UsrContPAQiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsrContPAQiField, value) <> true) Then
                    Me.UsrContPAQiField = value
                    Me.RaisePropertyChanged("UsrContPAQi")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=47)>  _
        Public Property PwdContPAQi() As String
            Get
                Return Me.PwdContPAQiField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PwdContPAQiField, value) <> true) Then
                    Me.PwdContPAQiField = value
                    Me.RaisePropertyChanged("PwdContPAQi")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No Name is given, so the Buzon names keep their underscore on the wire. Buzon_Mail is
        ''' sent as an element named exactly "Buzon_Mail".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=48)>  _
        Public Property Buzon_Mail() As String
            Get
                Return Me.Buzon_MailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Buzon_MailField, value) <> true) Then
                    Me.Buzon_MailField = value
                    Me.RaisePropertyChanged("Buzon_Mail")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=49)>  _
        Public Property Buzon_Server() As String
            Get
                Return Me.Buzon_ServerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Buzon_ServerField, value) <> true) Then
                    Me.Buzon_ServerField = value
                    Me.RaisePropertyChanged("Buzon_Server")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as SendMailPuerto: any Integer is stored and sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=50)>  _
        Public Property Buzon_Puerto() As Integer
            Get
                Return Me.Buzon_PuertoField
            End Get
            Set
                ' Buzon_Puerto and SendMailPuerto are separate fields. Setting one never changes
                ' the other or raises a notification for it.
                If (Me.Buzon_PuertoField.Equals(value) <> true) Then
                    Me.Buzon_PuertoField = value
                    Me.RaisePropertyChanged("Buzon_Puerto")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=51)>  _
        Public Property Buzon_SSL() As Boolean
            Get
                Return Me.Buzon_SSLField
            End Get
            Set
                ' Buzon_SSL is required, so it is written on every send even when False, and a
                ' message that lacks it fails to read.
                If (Me.Buzon_SSLField.Equals(value) <> true) Then
                    Me.Buzon_SSLField = value
                    Me.RaisePropertyChanged("Buzon_SSL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=52)>  _
        Public Property Buzon_USR() As String
            Get
                Return Me.Buzon_USRField
            End Get
            Set
                ' Buzon_USR and Buzon_PWD, at Orders 52 and 53, are optional strings. Each is left
                ' out of the message when it is Nothing.
                If (Object.ReferenceEquals(Me.Buzon_USRField, value) <> true) Then
                    Me.Buzon_USRField = value
                    Me.RaisePropertyChanged("Buzon_USR")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=53)>  _
        Public Property Buzon_PWD() As String
            Get
                Return Me.Buzon_PWDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Buzon_PWDField, value) <> true) Then
                    Me.Buzon_PWDField = value
                    Me.RaisePropertyChanged("Buzon_PWD")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer with no lower bound enforced here. 0 and negative counts are stored and
        ''' sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=54)>  _
        Public Property Timbres() As Integer
            Get
                ' Returns 0 both when Timbres was never set locally and when it was received as 0.
                ' The two cases look the same here.
                Return Me.TimbresField
            End Get
            Set
                ' Worked example: lowering Timbres from 5 to 4 raises one change, and setting 4
                ' again raises none.
                If (Me.TimbresField.Equals(value) <> true) Then
                    Me.TimbresField = value
                    Me.RaisePropertyChanged("Timbres")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ruta is the last element in the sequence. A message that carries it before Timbres has
        ''' it skipped as out of order, leaving the property Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=55)>  _
        Public Property Ruta() As String
            Get
                Return Me.RutaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RutaField, value) <> true) Then
                    Me.RutaField = value
                    Me.RaisePropertyChanged("Ruta")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls a setter, before the setter
        ''' returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so code outside the class and its subclasses cannot raise change
        ''' notifications. The name passed must match a property name exactly, or bindings on that
        ''' property will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no subscribers does nothing. Deserialization goes through the
            ' setters, but on a fresh instance no screen is attached yet, so nothing visible
            ' happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A payment method with its amount, in the same contract namespace as Empresa. Names must
    ''' match the service for the serializer to pair elements.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ClsMetodosPagoWS", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ClsMetodosPagoWS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Setting these fields directly bypasses PropertyChanged, as in Empresa.
        ''' </summary>
        Private CveMetodoPagoField As Integer
        
        ''' <summary>
        ''' MetodoPagoField starts as Nothing. An item that is never named omits the MetodoPago
        ''' element and reads back with no name.
        ''' </summary>
        Private MetodoPagoField As String
        
        Private ImporteField As Double
        
        ''' <summary>
        ''' CveMetodoPago and MetodoPago carry no Order, so both precede Importe (Order 2). Between
        ''' themselves they go alphabetically by wire name. IsRequired makes a missing key an error,
        ''' while 0 is still sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property CveMetodoPago() As Integer
            Get
                ' The serializer reads this getter on send. A key of 0 goes out as 0, and the
                ' class does not check the key against any list.
                Return Me.CveMetodoPagoField
            End Get
            Set
                If (Me.CveMetodoPagoField.Equals(value) <> true) Then
                    Me.CveMetodoPagoField = value
                    ' The field is written first and the event raised after it, so a handler that
                    ' reads CveMetodoPago sees the new key.
                    Me.RaisePropertyChanged("CveMetodoPago")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing name is omitted from the message and reads back as Nothing. An empty string is
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property MetodoPago() As String
            Get
                ' Returns the stored reference unchanged. It is Nothing when no name was received
                ' or set.
                Return Me.MetodoPagoField
            End Get
            Set
                ' Compares by reference: the same text in a new string instance still raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.MetodoPagoField, value) <> true) Then
                    ' Setting Nothing over an earlier name raises a change and drops the element
                    ' from the next message.
                    Me.MetodoPagoField = value
                    Me.RaisePropertyChanged("MetodoPago")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Importe is a binary Double, so most decimal cent amounts are not held exactly. For
        ''' example, 0.1 + 0.2 gives 0.30000000000000004. Required, so 0 is always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property Importe() As Double
            Get
                ' Returns the raw Double. Nothing here rounds, so any rounding for display or
                ' totals is left to the callers.
                Return Me.ImporteField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0, so re-setting
                ' either raises nothing. 0.30000000000000004 and 0.3 compare as different, so a
                ' recomputed sum can raise a change even when it displays the same.
                If (Me.ImporteField.Equals(value) <> true) Then
                    ' Stores the value as given, so negative amounts and amounts with more than
                    ' two decimals are kept as they are.
                    Me.ImporteField = value
                    ' A handler that sums Importe across several items sees this item's new
                    ' amount, because the field was updated before this line.
                    Me.RaisePropertyChanged("Importe")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers attach to each instance separately. Code that totals several items has to
        ''' attach to every item to hear when its Importe changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as in Empresa: the name must match a property exactly, and with no
        ''' subscribers the call does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is the instance itself, so one handler shared by many items can
            ' tell from the sender argument which item changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
