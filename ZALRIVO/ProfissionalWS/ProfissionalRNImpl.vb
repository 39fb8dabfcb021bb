' Declares a two-operation SOAP contract for calling listaPenalidadesCredenciado and
' listaPenalidadesCredenciadoProfissional through a WCF channel. Each takes a request wrapper and
' returns a response wrapper serialized with XmlSerializer, and nothing is kept between calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace ProfissionalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://profissional.caf.teltalix.com/", ConfigurationName:="ProfissionalWS.ProfissionalRNImpl")>  _
    Public Interface ProfissionalRNImpl
        
        ''' <summary>
        ''' Both operations register the same two known types in swapped order. Their empty Action
        ''' and wildcard ReplyAction follow the same pattern as the MidiaRNImpl contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.ProfissionalWS.listaPenalidadesCredenciadoProfissional)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.ProfissionalWS.listaPenalidadesCredenciado)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPenalidadesCredenciado(ByVal request As ZALRIVO.ProfissionalWS.listaPenalidadesCredenciadoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.ProfissionalWS.listaPenalidadesCredenciadoResponse
        
        ''' <summary>
        ''' The returned value is named return. Like its sibling, the call is synchronous and blocks
        ''' until a reply or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.ProfissionalWS.listaPenalidadesCredenciado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALRIVO.ProfissionalWS.listaPenalidadesCredenciadoProfissional)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPenalidadesCredenciadoProfissional(ByVal request As ZALRIVO.ProfissionalWS.listaPenalidadesCredenciadoProfissionalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALRIVO.ProfissionalWS.listaPenalidadesCredenciadoProfissionalResponse
    End Interface
End Namespace
