Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace SngContratoWS
    
    ''' <summary>
    ''' consulta, altera and lista each take and return a generated wrapper class, and like the
    ''' certificate contract they send an empty SOAPAction and accept a reply with any action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://remote.sng.example/", ConfigurationName:="SngContratoWS.ContratoSoap")>  _
    Public Interface ContratoSoap
        
        ''' <summary>
        ''' ServiceKnownType registers appED with the serializer, so subtypes of appED can be sent
        ''' and received where the base type is declared. This applies to all three operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function consulta(ByVal request As DRALAVO.SngContratoWS.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngContratoWS.consultaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function altera(ByVal request As DRALAVO.SngContratoWS.altera) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngContratoWS.alteraResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(appED))>  _
        Function lista(ByVal request As DRALAVO.SngContratoWS.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> DRALAVO.SngContratoWS.listaResponse
    End Interface
    
    ''' <summary>
    ''' The wire text and the VB value differ: the XmlEnum names are "1" to "3" while the members
    ''' hold 0 to 2. For example, CType(1, statusContratoEnum) is AGUARDA_REG, which the serializer
    ''' writes as "2", so a numeric code has to be mapped rather than cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.sng.example/")>  _
    Public Enum statusContratoEnum
        
        ''' <summary>
        ''' With value 0, AGUARDA_PAG is also what a status that was never assigned holds.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        AGUARDA_PAG
        
        <System.Xml.Serialization.XmlEnumAttribute("2")>  _
        AGUARDA_REG
        
        <System.Xml.Serialization.XmlEnumAttribute("3")>  _
        REGISTRADO
    End Enum
    
    ''' <summary>
    ''' Codes of contratoED.tpRestr (an Integer on the wire): 1, 2 and 3, as the screens read them.
    ''' </summary>
    Public Enum tipoRestricaoEnum
        ''' <summary>
        ''' Explicit values make a plain cast match tpRestr, for example
        ''' CInt(tipoRestricaoEnum.RES_DOMINIO) = 2; a received 0 or 4 still casts without error but
        ''' matches no member.
        ''' </summary>
        ARREND_MERCANTIL = 1
        RES_DOMINIO = 2
        ALIE_FIDUC = 3
    End Enum
    
End Namespace
