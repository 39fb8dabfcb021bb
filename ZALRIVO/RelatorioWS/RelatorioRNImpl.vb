' Declares the client-side WCF service contract for a SOAP reporting service: one interface whose
' eleven operations each send one request object and block until one result object comes back. A
' channel or proxy built on the interface turns each call into a SOAP message qualified with the
' contract's XML namespace, serialized by XmlSerializer rather than the default data-contract
' serializer. Every operation sends an empty SOAP action, accepts any reply action, and registers
' the same twenty-one known types. As a result, the service tells operations apart by the request
' body, and any of those types can appear in any message. The contract declares no sessions, so no
' call order is imposed at this level.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml.Serialization


Namespace RelatorioWS
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in the application's
    ''' configuration must name to bind to this interface. Because it is set explicitly, renaming
    ''' the VB interface or namespace leaves it unchanged, while editing the string breaks
    ''' configuration lookup until the config entries are changed to match. Namespace fixes the XML
    ''' namespace of every request and reply element. The service matches it exactly, so it cannot
    ''' be adjusted to local naming without breaking the messages. GeneratedCodeAttribute only tags
    ''' the interface as tool output and has no effect at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://relatorio.caf.example/", ConfigurationName:="RelatorioWS.RelatorioRNImpl")>  _
    Public Interface RelatorioRNImpl
        
        ''' <summary>
        ''' With Action set to an empty string, the outgoing request carries an empty SOAP action,
        ''' so the service has to pick the operation from the root element of the request body.
        ''' ReplyAction "*" leaves the reply's action unconstrained, so a reply is not rejected
        ''' because of its action header. The result type getRelatorioResumoGeralEDResponse1 is a
        ''' different class from getRelatorioResumoGeralEDResponse in the known-type list; only the
        ''' trailing 1 separates them, so code reading the result must work with the ...Response1
        ''' object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse))>  _
        Function getRelatorioResumoGeralED(ByVal request As getRelatorioResumoGeralEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioResumoGeralEDResponse1
        
        ''' <summary>
        ''' ServiceKnownTypeAttribute hands each listed type to the XmlSerializer built for this
        ''' operation. A member whose declared type is a base class or Object can then be written or
        ''' read back as one of these types, normally marked in the XML with an xsi:type attribute.
        ''' The twenty-one types are the ten ...ED classes, their ten ...EDResponse counterparts,
        ''' and relatorioFolhadeRosto. If a type a message actually carries were dropped from the
        ''' list, the serializer could not map it, and the call would fail with a serialization
        ''' error rather than return partial data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED))>  _
        Function getRelatorioFiscalizacaoPorRegionalED(ByVal request As getRelatorioFiscalizacaoPorRegionalEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioFiscalizacaoPorRegionalEDResponse1
        
        ''' <summary>
        ''' Attribute order means nothing to the compiler or to WCF, so the different ordering of
        ''' this list compared with the others is harmless; only the set counts. Each of the eleven
        ''' operations registers exactly the same twenty-one types, plus one
        ''' XmlSerializerFormatAttribute. When a type joins or leaves the set, every list should
        ''' change together, or one operation could fail on a payload the others accept.
        ''' MessageParameterAttribute on the return type gives the returned value the name "return"
        ''' in the operation's description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED))>  _
        Function getRelatorioFiscalizacaoPorCredenciadoED(ByVal request As getRelatorioFiscalizacaoPorCredenciadoEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioFiscalizacaoPorCredenciadoEDResponse1
        
        ''' <summary>
        ''' XmlSerializerFormatAttribute switches this operation from the data-contract serializer
        ''' to XmlSerializer. The wire shape therefore comes from the public fields and properties
        ''' of the request and result classes and from their System.Xml.Serialization attributes.
        ''' Style and Use are left at their defaults, which gives document/literal messages.
        ''' Removing the attribute would change element names, order and namespaces, and the service
        ''' would stop recognising the messages even though the code still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getRelatorioFiscalizacaoTotalPorTrimestreED(ByVal request As getRelatorioFiscalizacaoTotalPorTrimestreEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioFiscalizacaoTotalPorTrimestreEDResponse1
        
        ''' <summary>
        ''' This operation and getRelatorioFiscalizacaoTotalPorTrimestreED differ only by the Regiao
        ''' part of the name, but each has its own request and result classes. Passing one
        ''' operation's request to the other is therefore a compile error rather than a wrong
        ''' report. The report's inputs travel as members of the single request object, not as
        ''' separate method arguments. New inputs are added to the request class, and this signature
        ''' stays unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED(ByVal request As getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse1
        
        ''' <summary>
        ''' The call blocks the calling thread until the reply arrives or the binding's send timeout
        ''' expires; in the latter case, WCF throws a TimeoutException. The interface declares no
        ''' asynchronous Begin/End or Task variants of any operation. A caller that must not block,
        ''' such as a UI thread, has to move the call onto another thread itself. It must also
        ''' handle the timeout and any communication exceptions there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse))>  _
        Function getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED(ByVal request As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse1
        
        ''' <summary>
        ''' This operation shares its name prefix with
        ''' getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED, and both send an empty SOAP
        ''' action. Only the root element under which each request object is written lets the
        ''' service tell the two apart, so those element names must stay distinct. A SOAP fault from
        ''' the service reaches the caller as a FaultException and leaves the channel usable. A
        ''' transport failure faults the channel, which then has to be aborted and replaced before
        ''' the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse))>  _
        Function getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED(ByVal request As getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse1
        
        ''' <summary>
        ''' relatorioFolhadeRosto is the one known type without an ED or EDResponse suffix. Inside
        ''' GetType it names that class, not the function of the same name declared at the end of
        ''' the interface. The result of this operation is
        ''' getRelatorioProcFisicosExaminadosEDResponse1, while
        ''' getRelatorioProcFisicosExaminadosEDResponse appears here only as a known type the
        ''' serializer may meet inside messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED))>  _
        Function getRelatorioProcFisicosExaminadosED(ByVal request As getRelatorioProcFisicosExaminadosEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioProcFisicosExaminadosEDResponse1
        
        ''' <summary>
        ''' OperationContractAttribute sets no Name, so the operation name WCF uses in the contract
        ''' description is the VB function name itself. Renaming the function would therefore change
        ''' the operation name and the names derived from it. The VB name has to stay equal to the
        ''' name the service uses for this operation, even where it reads oddly in code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse))>  _
        Function getRelatorioProcFisicosNaoLocalizadosED(ByVal request As getRelatorioProcFisicosNaoLocalizadosEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioProcFisicosNaoLocalizadosEDResponse1
        
        ''' <summary>
        ''' Any change to a signature here, whether the request type, the result type or the
        ''' function name, alters the contract that every channel built on this interface uses. Code
        ''' calling through the interface has to be rebuilt along with it. A new operation follows
        ''' the same pattern: an empty Action, ReplyAction "*", XmlSerializerFormatAttribute, and
        ''' the shared known-type list. If the new request or result class should be readable in
        ''' other operations' messages, it also belongs in every existing list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse))>  _
        Function getRelatorioPorItemCriterioED(ByVal request As getRelatorioPorItemCriterioEDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRelatorioPorItemCriterioEDResponse1
        
        ''' <summary>
        ''' Unlike the other ten operations, this name does not begin with get, and its result type,
        ''' relatorioFolhadeRostoResponse, has no trailing 1. The known type matching its name is
        ''' the class relatorioFolhadeRosto itself, not an ED/EDResponse pair.
        ''' GetType(relatorioFolhadeRosto) in the attribute block above resolves to that class even
        ''' though this function carries the same name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioFolhadeRosto)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioResumoGeralED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorRegionalED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoPorTrimestreDetalhadoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioPorItemCriterioED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreRegiaoEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosNaoLocalizadosEDResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoTotalPorTrimestreED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioFiscalizacaoPorCredenciadoED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(getRelatorioProcFisicosExaminadosEDResponse))>  _
        Function relatorioFolhadeRosto(ByVal request As relatorioFolhadeRostoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> relatorioFolhadeRostoResponse
        
    End Interface
    
End Namespace
