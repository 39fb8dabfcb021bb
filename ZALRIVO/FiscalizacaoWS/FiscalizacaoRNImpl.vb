Option Strict Off
Option Explicit On


Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' ConfigurationName is the contract name endpoint configuration matches on. The Namespace sets
    ''' the XML namespace of the messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/", ConfigurationName:="FiscalizacaoWS.FiscalizacaoRNImpl")>  _
    Public Interface FiscalizacaoRNImpl
        
        ''' <summary>
        ''' An empty Action sends no SOAP action, and ReplyAction "*" accepts a reply with any
        ''' action. XmlSerializerFormat makes XmlSerializer, not DataContractSerializer, handle the
        ''' known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
    End Interface
    
End Namespace
