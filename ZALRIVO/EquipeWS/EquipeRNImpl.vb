Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace EquipeWS
    
    ''' <summary>
    ''' This interface is the client's whole contract with the team service. Every method is
    ''' synchronous, so each call blocks its caller until a reply or a fault arrives; called from
    ''' the Windows Forms UI thread, it freezes the form for the whole round trip. The namespace
    ''' below must match the service's XML namespace, or the two sides stop agreeing on element
    ''' names. ConfigurationName is the name that a client endpoint's contract setting must give.
    ''' Renaming the interface leaves it unchanged, but editing this string cuts off every
    ''' configured endpoint. The file is generated from the service description, so hand edits are
    ''' lost when the reference is refreshed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://equipe.caf.example/", ConfigurationName:="EquipeWS.EquipeRNImpl")>  _
    Public Interface EquipeRNImpl
        
        ''' <summary>
        ''' Action is empty and ReplyAction is a wildcard, as on every operation here. Requests go
        ''' out with an empty SOAP action, and a reply is accepted whatever action it carries. Since
        ''' all operations share the same empty action, the service can only tell them apart by the
        ''' request body, so the request types' element names carry the routing. XmlSerializerFormat
        ''' makes WCF use XmlSerializer instead of DataContractSerializer. The message types are
        ''' therefore shaped by System.Xml.Serialization attributes and must stay usable by
        ''' XmlSerializer. The ServiceKnownType list lets that serializer read and write these types
        ''' where a more general type is declared. It applies to this operation only, which is why
        ''' every operation carries its own copy, and the order inside the list has no effect.
        ''' altera returns alteraResponse1 because alteraResponse is already a separate type in the
        ''' list, and the 1 suffix keeps the two names apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio))>  _
        Function altera(ByVal request As alteraRequest) As alteraResponse1
        
        ''' <summary>
        ''' The empty-action, wildcard-reply and XmlSerializer pattern is the same as on altera. The
        ''' result wrapper takes a 1 suffix because alteraDescricaoEquipeResponse already names a
        ''' listed type. A new type that must travel with this call has to be added to this list
        ''' too, because another operation's list does not reach this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse))>  _
        Function alteraDescricaoEquipe(ByVal request As alteraDescricaoEquipeRequest) As alteraDescricaoEquipeResponse1
        
        ''' <summary>
        ''' MessageParameter fixes the name of the result as return instead of one taken from the
        ''' method. consultaSimplesResponse1 has the 1 suffix to keep it apart from the listed
        ''' consultaSimplesResponse type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe))>  _
        Function consultaSimples(ByVal request As consultaSimplesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSimplesResponse1
        
        ''' <summary>
        ''' XmlSerializerFormat sits at the end of this attribute list instead of near the top.
        ''' Attribute order has no effect, and this operation is still serialized with
        ''' XmlSerializer. consulta and consultaSimples take and return different types, so moving a
        ''' caller from one to the other means changing both the request it builds and how it reads
        ''' the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As consultaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1
        
        ''' <summary>
        ''' The result wrapper carries the 1 suffix because excluiListaResponse is a listed type. No
        ''' result name is fixed here, unlike the lookups and lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe))>  _
        Function excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1
        
        ''' <summary>
        ''' exclui and excluiLista are separate operations with separate request types. Both send an
        ''' empty action, so only the request body tells the service which was meant. The 1 suffix
        ''' on the result again avoids a clash with the listed excluiResponse type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse))>  _
        Function exclui(ByVal request As excluiRequest) As excluiResponse1
        
        ''' <summary>
        ''' Like the lookups, inclui names its result return. Its wrapper has the 1 suffix because
        ''' incluiResponse is a listed type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function inclui(ByVal request As incluiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiResponse1
        
        ''' <summary>
        ''' Like the lookups, adicionaEquipeFiscal names its result return. Its wrapper has the 1
        ''' suffix because adicionaEquipeFiscalResponse is a listed type. XmlSerializerFormat comes
        ''' last here, which changes nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function adicionaEquipeFiscal(ByVal request As adicionaEquipeFiscalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> adicionaEquipeFiscalResponse1
        
        ''' <summary>
        ''' lista's result type has no 1 suffix because no listed type is named listaResponse, so
        ''' there is no clash to avoid. The same holds for the other list operations in this
        ''' interface. The result is named return, as on the lookups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio))>  _
        Function lista(ByVal request As listaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse
        
        ''' <summary>
        ''' listaPorRegionalMunicipio and listaPorRegiaoMunicipio differ only in the middle of the
        ''' name. They are distinct operations with distinct request and response types, and with
        ''' the shared empty action only the request body decides which one the service runs. A
        ''' caller wired to one does not reach the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaPorRegionalMunicipio(ByVal request As listaPorRegionalMunicipioRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorRegionalMunicipioResponse
        
        ''' <summary>
        ''' listaHistoricoEquipe in the known-type lists is a different type from
        ''' listaHistoricoEquipeRequest, the one passed here. The two should not be swapped when
        ''' building a call. The result is named return and needs no suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio))>  _
        Function listaHistoricoEquipe(ByVal request As listaHistoricoEquipeRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaHistoricoEquipeResponse
        
        ''' <summary>
        ''' Like the other list operations, the result is named return and its type keeps the plain
        ''' Response name with no suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaEquipesFiscalizacaoAberta(ByVal request As listaEquipesFiscalizacaoAbertaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaEquipesFiscalizacaoAbertaResponse
        
        ''' <summary>
        ''' substituiFiscal returns a 1-suffixed wrapper because substituiFiscalResponse is a listed
        ''' type, and no result name is fixed for it. Its request type differs from
        ''' adicionaEquipeFiscal's, so the two calls are built separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse))>  _
        Function substituiFiscal(ByVal request As substituiFiscalRequest) As substituiFiscalResponse1
        
        ''' <summary>
        ''' desativar and ativar mirror each other. Each takes its own request type and returns a
        ''' 1-suffixed wrapper, the suffix avoiding a clash with the listed desativarResponse and
        ''' ativarResponse types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples))>  _
        Function desativar(ByVal request As desativarRequest) As desativarResponse1
        
        ''' <summary>
        ''' ativar fixes no result name, as with desativar, exclui and excluiLista, unlike the
        ''' lookups and lists that name theirs return. Its known-type list holds the same 24 types
        ''' as altera's, in a different order. A type added to the other operations' lists still has
        ''' to be added here before it can travel with ativar. The list includes both ativar and
        ''' ativarRequest's opposite, desativar. Passing a desativarRequest where ativarRequest is
        ''' expected will not compile, so the two calls cannot be confused at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function ativar(ByVal request As ativarRequest) As ativarResponse1
        
        ''' <summary>
        ''' The result is named return. listaPorRegiaoMunicipioResponse needs no suffix because no
        ''' listed type shares that name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegionalMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaPorRegiaoMunicipio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(exclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(excluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(substituiFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraDescricaoEquipeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativar)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaEquipeFiscalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativarResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaHistoricoEquipe)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ativar))>  _
        Function listaPorRegiaoMunicipio(ByVal request As listaPorRegiaoMunicipioRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaPorRegiaoMunicipioResponse
        
    End Interface
    
End Namespace
