' Defines the request and response message shapes for a SOAP service. Each pair of classes
' describes one operation: the request carries its arguments and the response carries the single
' value named return. A caller fills a request, and the message layer writes its public fields as
' child elements of a wrapper element. That wrapper is named by WrapperName in the service
' namespace, and the reply is read back into the matching response class. Children appear in the
' order given by Order and are written without a namespace of their own. Where no element name is
' given, the Visual Basic field name is the XML name.
Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' Carries the one fiscalizacaoED argument of consultaEstruturaFiscalizacao. The wrapper
    ''' element takes its name from WrapperName, not from this class name, so the class can be
    ''' renamed without changing the XML. DebuggerStepThrough makes the debugger step over these
    ''' constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstruturaFiscalizacao", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEstruturaFiscalizacaoRequest
        
        ''' <summary>
        ''' Order 0 makes this the first, and here the only, child of the wrapper. Unqualified form
        ''' writes it as a bare arg0 element with no namespace. The attribute gives no name, so the
        ''' field name is the element name, and renaming arg0 changes the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        ''' <summary>
        ''' The public parameterless constructor lets the serializer create an empty instance before
        ''' filling it from a message. Until a field is set, arg0 is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference without copying. Changes made to that object before it is
        ''' serialized are carried into the message.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the reply to consultaEstruturaFiscalizacao, one fiscalizacaoED inside a wrapper whose
    ''' name is the operation name plus Response. The trailing 1 is only part of the type name and
    ''' never reaches the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaEstruturaFiscalizacaoResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaEstruturaFiscalizacaoResponse1
        
        ''' <summary>
        ''' Brackets escape the keyword so the field can be called return, which is also the element
        ''' name read from the reply. If the reply has no such element, the field stays Nothing, so
        ''' callers must test it before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a single fiscalizacaoED to incluiFiscalizacaoCoordenador, with the same one-argument
    ''' shape as the consultaEstruturaFiscalizacao request. Only the wrapper name tells the two
    ''' messages apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFiscalizacaoCoordenador", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFiscalizacaoCoordenadorRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's reference, as every single-argument constructor in this namespace
        ''' does.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the reply to incluiFiscalizacaoCoordenador: the service sends back a fiscalizacaoED
    ''' rather than a status flag. An absent return element leaves the field Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFiscalizacaoCoordenadorResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFiscalizacaoCoordenadorResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one fiscalizacaoED to incluiFiscalizacaoFiscal. Its layout matches the coordinator
    ''' request, so any change to one shape that must stay in step with the service has to be made
    ''' to both wrappers separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFiscalizacaoFiscal", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFiscalizacaoFiscalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the reply to incluiFiscalizacaoFiscal, a single fiscalizacaoED under the element
    ''' return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiFiscalizacaoFiscalResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiFiscalizacaoFiscalResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one fiscalizacaoED to verificaComplementacao, whose answer comes back as text rather
    ''' than as a structured object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaComplementacao", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaComplementacaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the verificaComplementacao reply, the only response here whose value is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaComplementacaoResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaComplementacaoResponse1
        
        ''' <summary>
        ''' An empty return element deserializes to an empty string, while a missing one leaves
        ''' Nothing. Code reading this value has to treat both cases.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends two lists to novaListaItemCreden, grupoFiscalizadoED items first and itemCredenciadoED
    ''' items second. It is the only request here whose arguments are both arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="novaListaItemCreden", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class novaListaItemCredenRequest
        
        ''' <summary>
        ''' Naming the element on an array field makes each item its own arg0 element directly
        ''' inside the wrapper, with no container element around the list. Two groups produce two
        ''' sibling arg0 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As grupoFiscalizadoED
        
        ''' <summary>
        ''' Order 1 puts every arg1 element after every arg0 element. Arrays of 2 and 3 items give
        ''' arg0, arg0, arg1, arg1, arg1. An array left as Nothing writes no elements at all, so the
        ''' receiver sees the same XML as for an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As itemCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arrays are stored by reference. Items changed or replaced in the caller's arrays
        ''' before serialization appear in the message.
        ''' </summary>
        Public Sub New(ByVal arg0() As grupoFiscalizadoED, ByVal arg1() As itemCredenciadoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the novaListaItemCreden reply as a list of itemCredenciadoED. This type has no
    ''' trailing 1 in its name, but the wire name still comes only from WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="novaListaItemCredenResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class novaListaItemCredenResponse
        
        ''' <summary>
        ''' Each returned item arrives as a separate return element, and they are gathered into this
        ''' array in document order. A reply with three return elements gives an array of length 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As itemCredenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As itemCredenciadoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a fiscalizacaoED together with a propriedadesLista to pesquisaFiscalizacaoComInfracao,
    ''' and gets a list of fiscalizacaoED back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComInfracao", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComInfracaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        ''' <summary>
        ''' Order 1 puts arg1 after arg0. The field is a reference, so leaving it Nothing writes no
        ''' arg1 element instead of an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same order as the Order values, so positional calls line up with
        ''' the XML sequence.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the pesquisaFiscalizacaoComInfracao reply. Every fiscalizacaoED in it arrives as its
    ''' own return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComInfracaoResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComInfracaoResponse
        
        ''' <summary>
        ''' Element name return is given explicitly because the field is an array. Without it, the
        ''' items would still be flattened, but the name would depend on the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a fiscalizacaoED and a propriedadesLista to pesquisaFiscalizacao. This is the same
    ''' two-argument pair used by the other search requests in this namespace, which differ only in
    ''' wrapper name, apart from the extra flag on the complementacao search.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacao", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the pesquisaFiscalizacao reply as an array of fiscalizacaoED built from repeated
    ''' return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a sessionED and a Short to verificaPermissaoConsultaPorMunicipio. It is the only
    ''' request here that takes a sessionED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaPermissaoConsultaPorMunicipio", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaPermissaoConsultaPorMunicipioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As sessionED
        
        ''' <summary>
        ''' Short is a value type, so this element is written on every call and cannot be left out.
        ''' The parameterless constructor leaves it at 0, so a request built without setting it
        ''' sends 0. Values must fit the range -32768 to 32767.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the Short by value. Later changes to the caller's variable have no effect on the
        ''' stored number.
        ''' </summary>
        Public Sub New(ByVal arg0 As sessionED, ByVal arg1 As Short)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the verificaPermissaoConsultaPorMunicipio reply as a single Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="verificaPermissaoConsultaPorMunicipioResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class verificaPermissaoConsultaPorMunicipioResponse1
        
        ''' <summary>
        ''' Boolean cannot be Nothing. A reply without a return element leaves the field False,
        ''' which reads the same as an explicit false from the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one avaliacaoED to listaAvaliacaoEncerrada. The argument here is an avaliacaoED, not a
    ''' fiscalizacaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAvaliacaoEncerrada", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAvaliacaoEncerradaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As avaliacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the listaAvaliacaoEncerrada reply as an array of avaliacaoED, one per return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAvaliacaoEncerradaResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAvaliacaoEncerradaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As avaliacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one expedienteED to consultaParaCargaFiscalEquipe. It is the only operation here whose
    ''' argument is an expedienteED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaParaCargaFiscalEquipe", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaParaCargaFiscalEquipeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As expedienteED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the consultaParaCargaFiscalEquipe reply as a single fiscalizacaoED rather than a list.
    ''' A missing return element leaves Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaParaCargaFiscalEquipeResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaParaCargaFiscalEquipeResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one fiscalizacaoED to listaFiscalizacaoCargaExpediente, which answers with a list
    ''' rather than a single object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscalizacaoCargaExpediente", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscalizacaoCargaExpedienteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the listaFiscalizacaoCargaExpediente reply as a fiscalizacaoED array gathered from
    ''' repeated return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaFiscalizacaoCargaExpedienteResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaFiscalizacaoCargaExpedienteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one fiscalizacaoED to consultaDthEncerramentoFiscalizacao. The answer is again a
    ''' fiscalizacaoED, not a date value of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDthEncerramentoFiscalizacao", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaDthEncerramentoFiscalizacaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the consultaDthEncerramentoFiscalizacao reply. Whatever the service sends back is
    ''' carried inside the returned fiscalizacaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaDthEncerramentoFiscalizacaoResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaDthEncerramentoFiscalizacaoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends one fiscalizacaoED to listaAvaliacoes, so the input is a fiscalizacaoED while the
    ''' output is a list of avaliacaoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAvaliacoes", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAvaliacoesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the listaAvaliacoes reply as an avaliacaoED array with one item per return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAvaliacoesResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaAvaliacoesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As avaliacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends three arguments to pesquisaFiscalizacaoComComplementacaoFisc: a fiscalizacaoED, a
    ''' propriedadesLista and a Boolean. It is the only request here with three body members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComComplementacaoFisc", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComComplementacaoFiscRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Order 2 puts this flag last. As a value type it is written on every call, and the
        ''' parameterless constructor leaves it False, so the element is present even when the
        ''' caller never sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values 0, 1 and 2. Passing the Boolean first would not
        ''' compile, so the types guard the sequence.
        ''' </summary>
        Public Sub New(ByVal arg0 As fiscalizacaoED, ByVal arg1 As propriedadesLista, ByVal arg2 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the pesquisaFiscalizacaoComComplementacaoFisc reply as a fiscalizacaoED array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComComplementacaoFiscResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComComplementacaoFiscResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a fiscalizacaoED and a propriedadesLista to pesquisaFiscalizacaoComAviso. It has the
    ''' same layout as the plain pesquisaFiscalizacao request, so only WrapperName decides which
    ''' operation is called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComAviso", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComAvisoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the pesquisaFiscalizacaoComAviso reply, a fiscalizacaoED array read from repeated
    ''' return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComAvisoResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComAvisoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a fiscalizacaoED and a propriedadesLista to pesquisaFiscalizacaoComTodosAvisos, with
    ''' the same two-member layout as pesquisaFiscalizacaoComAviso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComTodosAvisos", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComTodosAvisosRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the pesquisaFiscalizacaoComTodosAvisos reply. The array has one entry per return
    ''' element in the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaFiscalizacaoComTodosAvisosResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaFiscalizacaoComTodosAvisosResponse
        
        ''' <summary>
        ''' The return elements are flattened directly under the wrapper. No return elements give no
        ''' array items, and the field may be left without an array rather than holding an empty
        ''' one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
