' Declares the asynchronous contract for a second SOAP service whose operations all take one
' string argument and use the XmlSerializer instead of the data contract serializer. Each call is
' a Begin/End pair: Begin sends the string and returns an IAsyncResult, and the matching End
' method takes it back and yields the reply. The two table queries return ArrayOfXElement, so
' those replies reach the caller as raw XElement lists rather than typed objects.
Option Strict On
Option Explicit On


Namespace ws_SIG
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ws_SIG.wsSIGSoap")>  _
    Public Interface wsSIGSoap
        
        ''' <summary>
        ''' SupportFaults lets SOAP faults declared by the service be deserialized with the
        ''' XmlSerializer, so they reach the caller as faults raised from EndLogin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/Login", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BeginLogin(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Login and Login2 send the same single string and both return UsuarioWs, so a caller
        ''' reads the reply the same way from either one.
        ''' </summary>
        Function EndLogin(ByVal result As System.IAsyncResult) As PV6.ws_SIG.UsuarioWs
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/Login2", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BeginLogin2(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLogin2(ByVal result As System.IAsyncResult) As PV6.ws_SIG.UsuarioWs
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/TablasGet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BeginTablasGet(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The reply is read by ArrayOfXElement.ReadXml, so whatever elements the service returns
        ''' are kept without any check against a schema.
        ''' </summary>
        Function EndTablasGet(ByVal result As System.IAsyncResult) As Global.PV6.ws_SIG.ArrayOfXElement
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ProsTablasGet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BeginProsTablasGet(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProsTablasGet(ByVal result As System.IAsyncResult) As Global.PV6.ws_SIG.ArrayOfXElement
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ImageUpload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BeginImageUpload(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only an integer comes back, and the upload's content can travel only inside the Cadena
        ''' string passed to BeginImageUpload.
        ''' </summary>
        Function EndImageUpload(ByVal result As System.IAsyncResult) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ProspectoAdd", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BeginProspectoAdd(ByVal Cadena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProspectoAdd(ByVal result As System.IAsyncResult) As Integer
        
    End Interface
    
End Namespace
