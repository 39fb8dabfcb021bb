' Declares the contract for three remote operations, each sending one request message type and
' receiving one response type whose body member is named return. Every operation uses an empty
' SOAP action and the XML serializer, so the attributes on those message types shape the XML
' exchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace SngCertidaoWS
    
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://remote.sng.example/", ConfigurationName:="SngCertidaoWS.CertidaoContratoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface CertidaoContratoSoap
        
        ''' <summary>
        ''' An empty Action sends the header SOAPAction: "", and ReplyAction "*" accepts a reply with any
        ''' action. XmlSerializerFormat makes the XML serialization attributes on the message types
        ''' decide the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaPorNroDocumentum(ByVal request As DRALAVO.SngCertidaoWS.consultaPorNroDocumentum) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngCertidaoWS.consultaPorNroDocumentumResponse
        
        ''' <summary>
        ''' Uses the same action and serializer settings as the operation above; the request object
        ''' is the only input, and the whole response object comes back to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function regeraCertidao(ByVal request As DRALAVO.SngCertidaoWS.regeraCertidao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngCertidaoWS.regeraCertidaoResponse
        
        ''' <summary>
        ''' Carries its own copy of these attributes, so changing the wire settings of one operation
        ''' leaves the other two as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function geraCertidao(ByVal request As DRALAVO.SngCertidaoWS.geraCertidao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngCertidaoWS.geraCertidaoResponse
    End Interface
    
End Namespace
