' Defines the wrapped SOAP request and response messages for a set of WCF service operations, with
' one class for each direction of each operation. Each class is a MessageContract whose
' WrapperName becomes the single element around the body, and whose public fields become child
' elements in the order given by their Order values. Requests carry arg0 and sometimes arg1.
' Responses carry one return value, an array of them, or nothing. Option Strict Off allows
' implicit narrowing and late binding anywhere in this file, so type mistakes in edits here may
' only surface at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace EquipeWS
    
    ''' <summary>
    ''' IsWrapped set to true puts every body field inside one element named by WrapperName. Because
    ''' that name is set explicitly, the class name, with its trailing 1, never reaches the wire, so
    ''' renaming the class leaves the XML unchanged. Renaming the wrapper does change it.
    ''' DebuggerStepThrough makes the debugger step over these constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return. With no name in
        ''' XmlElementAttribute, the element takes the field name, return. The Unqualified form asks
        ''' the XML serializer to write this child without a namespace, even though the wrapper is
        ''' namespaced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As equipeED
        
        ''' <summary>
        ''' Leaves the return field as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference as is; no validation is done. Under the XML serializer's
        ''' defaults, a Nothing value without IsNullable is omitted from the body rather than
        ''' written as an empty element.
        ''' </summary>
        Public Sub New(ByVal [return] As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for the consulta operation carries exactly one equipeED. Its reply is read into
    ''' the class whose wrapper is consultaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        ''' <summary>
        ''' Order 0 makes this the first and only child of the consulta wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's object reference. Any change made to that object before the message
        ''' is serialised is therefore what gets sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has the same shape as consultaSimplesResponse1: one equipeED named return. Only
    ''' the wrapper name tells the two apart, so using one in place of the other will not match the
    ''' reply element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        ''' <summary>
        ''' This field is filled from the return child of the consultaResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries a whole array of equipeED in one message, unlike excluiRequest, which
    ''' carries a single one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        ''' <summary>
        ''' XmlElementAttribute on an array flattens it into repeated sibling elements named arg0,
        ''' with no enclosing container. For example, three items become three arg0 elements
        ''' directly under the excluiLista wrapper. A Nothing array writes no arg0 elements at all.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this keeps the caller's array itself. Edits to its items
        ''' before sending show up in the message.
        ''' </summary>
        Public Sub New(ByVal arg0() As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has no body members, so the reply is only the empty excluiListaResponse wrapper.
    ''' Reading it confirms that a reply arrived but yields no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the single-item counterpart of excluiListaRequest. Its wrapper is exclui and it
    ''' holds one equipeED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        ''' <summary>
        ''' arg0 is unqualified, like every body field in this file, so it is written without the
        ''' service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply for the inclui wrapper returns one equipeED under the element return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As equipeED)
            MyBase.New
            ' Any equipeED instance, or Nothing, is accepted and stored unchanged.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has two body members. Their Order values, 0 then 1, fix the sequence of child
    ''' elements in the adicionaEquipeFiscal wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionaEquipeFiscal", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionaEquipeFiscalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        ''' <summary>
        ''' The fiscalED array is flattened after arg0. For example, one equipeED with two fiscalED
        ''' items is written as arg0, arg1, arg1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As fiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes both parts in wire order and stores both references without copying the array.
        ''' </summary>
        Public Sub New(ByVal arg0 As equipeED, ByVal arg1() As fiscalED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply to adicionaEquipeFiscal returns one equipeED as return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="adicionaEquipeFiscalResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class adicionaEquipeFiscalResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request pairs an equipeED with a propriedadesLista. Order 0 is written before Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        ''' <summary>
        ''' propriedadesLista is sent as a single nested element named arg1, not as an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As equipeED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike most response classes here, this name has no trailing 1. The wire wrapper is still
    ''' listaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' The explicit name "return" keeps the flattened elements named return. A reply with five
        ''' equipeED holds five return siblings, and a reply with none holds no return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference, so the caller and this message share the same array.
        ''' </summary>
        Public Sub New(ByVal [return]() As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request sends a regionalED followed by a municipioRegionalEquipeED under the
    ''' listaPorRegionalMunicipio wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorRegionalMunicipio", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorRegionalMunicipioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As regionalED
        
        ''' <summary>
        ''' Order 1 places this element after arg0. The receiver reads the body by element order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As municipioRegionalEquipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As regionalED, ByVal arg1 As municipioRegionalEquipeED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply carries the equipeED list for listaPorRegionalMunicipio as repeated return
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorRegionalMunicipioResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorRegionalMunicipioResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries one equipeFiscalED rather than an equipeED, and its reply returns
    ''' equipeFiscalED items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoEquipe", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoEquipeRequest
        
        ''' <summary>
        ''' A single unqualified arg0 element holds the equipeFiscalED.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As equipeFiscalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply is a flattened equipeFiscalED array, one return element per item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoEquipeResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaHistoricoEquipeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As equipeFiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array reference. Nothing leaves the body with no return elements.
        ''' </summary>
        Public Sub New(ByVal [return]() As equipeFiscalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Both directions of this operation are arrays: equipeED items go out as repeated arg0
    ''' elements and come back as repeated return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEquipesFiscalizacaoAberta", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEquipesFiscalizacaoAbertaRequest
        
        ''' <summary>
        ''' As with excluiListaRequest, each array item becomes its own arg0 element inside the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to listaEquipesFiscalizacaoAberta holds zero or more equipeED as return siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEquipesFiscalizacaoAbertaResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEquipesFiscalizacaoAbertaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request sends an equipeED array as repeated arg0 elements. Its reply,
    ''' substituiFiscalResponse1, carries no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiFiscal", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiFiscalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply is only the empty substituiFiscalResponse wrapper, so there is nothing to read
    ''' from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="substituiFiscalResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class substituiFiscalResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This request sends a single equipeED under the desativar wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativar", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativarRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has the same shape as adicionaEquipeFiscalRequest, one equipeED then a
    ''' flattened fiscalED array, but uses the ativar wrapper. Choosing the wrong class sends the
    ''' wrong operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativar", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativarRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        ''' <summary>
        ''' The fiscalED items follow arg0 as repeated arg1 elements. An empty or Nothing array
        ''' leaves only arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As fiscalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As equipeED, ByVal arg1() As fiscalED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply has no body members, so a reply to ativar carries only its wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ativarResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class ativarResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This parallels listaPorRegionalMunicipioRequest but uses regiaoED and
    ''' municipioRegiaoEquipeED. The two wrapper names differ by one word, so each pair of classes
    ''' must be kept with its own operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorRegiaoMunicipio", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorRegiaoMunicipioRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As regiaoED
        
        ''' <summary>
        ''' This element is written second, after the regiaoED in arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As municipioRegiaoEquipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As regiaoED, ByVal arg1 As municipioRegiaoEquipeED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply returns an equipeED array, flattened into return elements, for the
    ''' listaPorRegiaoMunicipio wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorRegiaoMunicipioResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorRegiaoMunicipioResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reply array reference as given; a Nothing array is accepted and kept.
        ''' </summary>
        Public Sub New(ByVal [return]() As equipeED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
