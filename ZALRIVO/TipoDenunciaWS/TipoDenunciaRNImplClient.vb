' Provides a WCF client, built on ClientBase, for a remote service that includes, alters,
' consults, deletes and lists tipoDenunciaED records and associates them with criteria. Each
' operation travels as a wrapped message contract. The request class's public fields become child
' elements of a named wrapper element, and the response class returns its result in a field named
' return. Every operation is exposed twice: a request-level method hands the message object to the
' channel, and a convenience overload builds that message from plain arguments, calls the
' request-level method through the contract interface and unwraps the result. Callers pick an
' endpoint through one of the constructors before invoking any operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace TipoDenunciaWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/")>  _
    Public Enum ordenacao
        
        '''<remarks/>
        ASC
        
        '''<remarks/>
        DESC
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiResponse1
        
        ''' <summary>
        ''' The excluiResponse wrapper declares no body members, so this class only signals that a
        ''' reply arrived; exclui below discards it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDenunciaED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The convenience method inclui uses this form and assigns arg0
        ''' afterwards, so either constructor yields the same message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference in arg0, which is sent as the single unqualified arg0
        ''' element inside the inclui wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoDenunciaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As tipoDenunciaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The brackets escape the Return keyword so the field can match the element name return
        ''' used by the reply; inclui hands this value back to its caller.
        ''' </summary>
        Public Sub New(ByVal [return] As tipoDenunciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDenunciaED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Both fields start as Nothing. Order 0 and 1 put arg0 before arg1 inside the lista
        ''' wrapper, so the Order values, not the field positions in code, decide element order.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New listaRequest(filtro, props) yields a lista element holding arg0 then
        ''' arg1, the same message lista builds by setting the fields one by one.
        ''' </summary>
        Public Sub New(ByVal arg0 As tipoDenunciaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDenunciaED
        
        ''' <summary>
        ''' The array field carries XmlElementAttribute with the name return, so each record is read
        ''' from a repeated return element directly under listaResponse, with no enclosing array
        ''' element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array reference as given, so later changes to the caller's array are visible
        ''' through [return].
        ''' </summary>
        Public Sub New(ByVal [return]() As tipoDenunciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoDenunciaDisponiveis", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaTipoDenunciaDisponiveisRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDenunciaCriterioED
        
        ''' <summary>
        ''' This request carries a tipoDenunciaCriterioED rather than a tipoDenunciaED, so the input
        ''' of listaTipoDenunciaDisponiveis is a criterion, not a record.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDenunciaCriterioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaTipoDenunciaDisponiveisResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaTipoDenunciaDisponiveisResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDenunciaED
        
        ''' <summary>
        ''' Same shape as listaResponse: the records arrive as repeated return elements under the
        ''' listaTipoDenunciaDisponiveisResponse wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoDenunciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAssociados", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaAssociadosRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As tipoDenunciaCriterioED
        
        ''' <summary>
        ''' Has the same fields as listaTipoDenunciaDisponiveisRequest. Only the wrapper name
        ''' listaAssociados tells the service which operation is meant, so the two classes cannot be
        ''' swapped.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As tipoDenunciaCriterioED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAssociadosResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaAssociadosResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As tipoDenunciaED
        
        ''' <summary>
        ''' Reply for listaAssociados, decoded the same way as the other list replies, one return
        ''' element per record.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As tipoDenunciaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaTipoCriterio", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class associaTipoCriterioRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As criterioFiscDenunciaED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tipodenuncia.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As tipoDenunciaED
        
        ''' <summary>
        ''' arg0 is one criterioFiscDenunciaED and arg1 an array of tipoDenunciaED. With Order 0 and
        ''' 1 and the element name arg1, a request with two records serializes as arg0 followed by
        ''' two arg1 elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As criterioFiscDenunciaED, ByVal arg1() As tipoDenunciaED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associaTipoCriterioResponse", WrapperNamespace:="http://tipodenuncia.caf.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class associaTipoCriterioResponse1
        
        ''' <summary>
        ''' Empty reply wrapper, like excluiResponse1; associaTipoCriterio discards it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class TipoDenunciaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.TipoDenunciaWS.TipoDenunciaRNImpl)
        Implements ZALRIVO.TipoDenunciaWS.TipoDenunciaRNImpl
        
        ''' <summary>
        ''' Uses the endpoint for this contract found in the application configuration; ClientBase
        ''' throws if none matches or more than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the application configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named endpoint but sends to remoteAddress instead
        ''' of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from the given binding and address, without reading
        ''' any endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_altera(ByVal request As alteraRequest) As alteraResponse1 Implements TipoDenunciaRNImpl.altera
            ' Request-level form of altera: passes the message straight to the channel that
            ' ClientBase creates on first use. EditorBrowsable Advanced hides it from default
            ' IntelliSense lists.
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in an alteraRequest and calls the operation through the TipoDenunciaRNImpl
        ''' cast, which routes to the implementing method above rather than back to this overload.
        ''' The reply is stored in retVal and not used, and any fault or communication error
        ''' surfaces as an exception.
        ''' </summary>
        Public Sub altera(ByVal arg0 As tipoDenunciaED)
            Dim inValue As alteraRequest = New alteraRequest()
            inValue.arg0 = arg0
            Dim retVal As alteraResponse1 = CType(Me,TipoDenunciaRNImpl).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_consulta(ByVal request As consultaRequest) As consultaResponse1 Implements TipoDenunciaRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Uses the same wrapping as altera, but hands back the record from the reply's return
        ''' field.
        ''' </summary>
        Public Function consulta(ByVal arg0 As tipoDenunciaED) As tipoDenunciaED
            Dim inValue As consultaRequest = New consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As consultaResponse1 = CType(Me,TipoDenunciaRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_excluiLista(ByVal request As excluiListaRequest) As excluiListaResponse1 Implements TipoDenunciaRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array as excluiListaRequest.arg0 in a single call rather than one call
        ''' per record.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As tipoDenunciaED)
            Dim inValue As excluiListaRequest = New excluiListaRequest()
            inValue.arg0 = arg0
            Dim retVal As excluiListaResponse1 = CType(Me,TipoDenunciaRNImpl).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_exclui(ByVal request As excluiRequest) As excluiResponse1 Implements TipoDenunciaRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Deletes one record. Its excluiResponse1 reply carries no data, so success is known only
        ''' because no exception is thrown.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As tipoDenunciaED)
            Dim inValue As excluiRequest = New excluiRequest()
            inValue.arg0 = arg0
            Dim retVal As excluiResponse1 = CType(Me,TipoDenunciaRNImpl).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_inclui(ByVal request As incluiRequest) As incluiResponse1 Implements TipoDenunciaRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Returns the tipoDenunciaED deserialized from incluiResponse1.[return], a separate object
        ''' from the arg0 instance passed in, so callers should continue with the returned object.
        ''' </summary>
        Public Function inclui(ByVal arg0 As tipoDenunciaED) As tipoDenunciaED
            Dim inValue As incluiRequest = New incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As incluiResponse1 = CType(Me,TipoDenunciaRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As listaRequest) As listaResponse Implements TipoDenunciaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' For example, lista(filtro, props) sends one lista message with arg0 and arg1 in that
        ''' order and returns the array decoded from the repeated return elements.
        ''' </summary>
        Public Function lista(ByVal arg0 As tipoDenunciaED, ByVal arg1 As propriedadesLista) As tipoDenunciaED()
            Dim inValue As listaRequest = New listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As listaResponse = CType(Me,TipoDenunciaRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_listaTipoDenunciaDisponiveis(ByVal request As listaTipoDenunciaDisponiveisRequest) As listaTipoDenunciaDisponiveisResponse Implements TipoDenunciaRNImpl.listaTipoDenunciaDisponiveis
            Return MyBase.Channel.listaTipoDenunciaDisponiveis(request)
        End Function
        
        ''' <summary>
        ''' Passes a criterion and returns the records decoded from
        ''' listaTipoDenunciaDisponiveisResponse.
        ''' </summary>
        Public Function listaTipoDenunciaDisponiveis(ByVal arg0 As tipoDenunciaCriterioED) As tipoDenunciaED()
            Dim inValue As listaTipoDenunciaDisponiveisRequest = New listaTipoDenunciaDisponiveisRequest()
            inValue.arg0 = arg0
            Dim retVal As listaTipoDenunciaDisponiveisResponse = CType(Me,TipoDenunciaRNImpl).listaTipoDenunciaDisponiveis(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TipoDenunciaWS_TipoDenunciaRNImpl_listaAssociados(ByVal request As listaAssociadosRequest) As listaAssociadosResponse Implements TipoDenunciaRNImpl.listaAssociados
            Return MyBase.Channel.listaAssociados(request)
        End Function
        
        ''' <summary>
        ''' Follows the same call pattern as listaTipoDenunciaDisponiveis but uses the
        ''' listaAssociados wrapper, so the service answers a different operation.
        ''' </summary>
        Public Function listaAssociados(ByVal arg0 As tipoDenunciaCriterioED) As tipoDenunciaED()
            Dim inValue As listaAssociadosRequest = New listaAssociadosRequest()
            inValue.arg0 = arg0
            Dim retVal As listaAssociadosResponse = CType(Me,TipoDenunciaRNImpl).listaAssociados(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function associaTipoCriterio(ByVal request As associaTipoCriterioRequest) As associaTipoCriterioResponse1 Implements TipoDenunciaRNImpl.associaTipoCriterio
            Return MyBase.Channel.associaTipoCriterio(request)
        End Function
        
        ''' <summary>
        ''' Sends one criterion with all records in arg1 in a single message; the empty reply is
        ''' discarded.
        ''' </summary>
        Public Sub associaTipoCriterio(ByVal arg0 As criterioFiscDenunciaED, ByVal arg1() As tipoDenunciaED)
            Dim inValue As associaTipoCriterioRequest = New associaTipoCriterioRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As associaTipoCriterioResponse1 = CType(Me,TipoDenunciaRNImpl).associaTipoCriterio(inValue)
        End Sub
    End Class
End Namespace
