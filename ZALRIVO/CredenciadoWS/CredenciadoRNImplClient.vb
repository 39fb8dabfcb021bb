' Calls the credenciado SOAP service through typed WCF operations and returns plain values. Each
' operation has a request class and a response class, and their message-contract attributes set
' the wrapper element name and namespace. CredenciadoRNImplClient builds the request from plain
' arguments and sends it over the channel that ClientBase keeps for the CredenciadoRNImpl
' contract. It then hands back only the response's return member. Each operation therefore appears
' twice on the client: a message-level method that implements the contract and forwards to
' MyBase.Channel, and an argument-level method that packs the arguments, calls the first through
' the interface and unpacks the reply.
Namespace CredenciadoWS

    ''' <summary>
    ''' Request message for getNomeAbreviado. Because IsWrapped is True, the body is a single
    ''' getNomeAbreviado element in the service namespace, and arg0 is written inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getNomeAbreviado", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class getNomeAbreviadoRequest

        ''' <summary>
        ''' Order 0 makes arg0 the first child of the wrapper. The Unqualified form writes the arg0
        ''' element with no namespace, so only the wrapper element carries the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As credenciadoED

        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the instance before it
        ''' fills arg0 from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the given credenciadoED in arg0 so a request can be built in one expression.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Response for getNomeAbreviado. The class name ends in 1, but the wrapper element it matches
    ''' is getNomeAbreviadoResponse, as set in WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getNomeAbreviadoResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class getNomeAbreviadoResponse1

        ''' <summary>
        ''' The brackets escape the VB keyword, so the element read is named return. If a reply has
        ''' no return element, this field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for lista with two body parts inside the lista wrapper: a credenciadoED at Order 0
    ''' and a propriedadesLista at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As credenciadoED

        ''' <summary>
        ''' Order 1 writes arg1 after arg0. Swapping the two Order values would reverse the element
        ''' sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills both parts at once; passing Nothing for either leaves that part unset, exactly as
        ''' the parameterless constructor would.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response for lista. Because the XmlElement name is return on an array, each item arrives as
    ''' its own return element directly under listaResponse, with no enclosing list element. Three
    ''' results come as three sibling return elements and are read into a three-item array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As credenciadoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As credenciadoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for sListaCodCredenciadoPorRegiao; it carries only arg0, so no propriedadesLista is
    ''' sent for this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sListaCodCredenciadoPorRegiao", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class sListaCodCredenciadoPorRegiaoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As credenciadoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As credenciadoED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the list responses that return credenciadoED items, this response carries strings.
    ''' Each string is its own sibling return element under sListaCodCredenciadoPorRegiaoResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sListaCodCredenciadoPorRegiaoResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class sListaCodCredenciadoPorRegiaoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As String)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaPesquisaCredenciado. It has the same two-part layout as listaRequest; only
    ''' the wrapper element name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciado", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaPesquisaCredenciadoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As credenciadoED

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As credenciadoED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response for listaPesquisaCredenciado. Items arrive as repeated return elements and are
    ''' collected into the credenciadoED array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaPesquisaCredenciadoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As credenciadoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As credenciadoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaPesquisaCredenciadoHistorico. It has the same arg0 and arg1 layout and
    ''' order as the other search requests, under its own wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoHistorico", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaPesquisaCredenciadoHistoricoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As credenciadoED

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As credenciadoED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response for listaPesquisaCredenciadoHistorico, read the same way as listaResponse but under
    ''' its own wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoHistoricoResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaPesquisaCredenciadoHistoricoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As credenciadoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As credenciadoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request for listaPesquisaCredenciadoProcessoAdministrativo. arg0 is written at Order 0 and
    ''' arg1 at Order 1 inside the wrapper of that name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoProcessoAdministrativo", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaPesquisaCredenciadoProcessoAdministrativoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg0 As credenciadoED

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public arg1 As propriedadesLista

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal arg0 As credenciadoED, ByVal arg1 As propriedadesLista)
            MyBase.New()
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Response for listaPesquisaCredenciadoProcessoAdministrativo. Each return element becomes one
    ''' item of the array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoProcessoAdministrativoResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=True)> _
    Public Class listaPesquisaCredenciadoProcessoAdministrativoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://credenciado.caf.example/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As credenciadoED

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal [return]() As credenciadoED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Client proxy for the CredenciadoRNImpl contract. ClientBase owns the channel and its open,
    ''' closed and faulted state, and every method here sends through that one channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    Public Class CredenciadoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.CredenciadoWS.CredenciadoRNImpl)
        Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl

        ''' <summary>
        ''' Uses the endpoint configuration that ClientBase finds for the CredenciadoRNImpl contract
        ''' in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects a named endpoint from configuration; its binding and address are used as
        ''' configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and settings from the named endpoint but sends to the given address
        ''' string in place of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the address is given as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration at all: the binding and address passed in fully define the
        ''' endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Message-level form that implements the contract member. EditorBrowsable Advanced keeps
        ''' it out of default IntelliSense lists so callers see the argument-level overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function listaCredenciadosAFiscalizar(ByVal request As ZALRIVO.CredenciadoWS.listaCredenciadosAFiscalizarRequest) As ZALRIVO.CredenciadoWS.listaCredenciadosAFiscalizarResponse Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.listaCredenciadosAFiscalizar
            ' MyBase.Channel is the contract channel kept by ClientBase. A failure during the call
            ' surfaces here as a WCF exception, and no response object is returned.
            Return MyBase.Channel.listaCredenciadosAFiscalizar(request)
        End Function

        ''' <summary>
        ''' Argument-level form: it packs two arguments into the request, sends it and returns only
        ''' the credenciadoED array from the reply.
        ''' </summary>
        Public Function listaCredenciadosAFiscalizar(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED, ByVal arg1 As ZALRIVO.CredenciadoWS.fiscalizacaoED) As ZALRIVO.CredenciadoWS.credenciadoED()
            Dim inValue As ZALRIVO.CredenciadoWS.listaCredenciadosAFiscalizarRequest = New ZALRIVO.CredenciadoWS.listaCredenciadosAFiscalizarRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast to the interface routes the call through the contract's Implements mapping,
            ' so it reaches the message-level method above.
            Dim retVal As ZALRIVO.CredenciadoWS.listaCredenciadosAFiscalizarResponse = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).listaCredenciadosAFiscalizar(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implements the contract's consultaSimples under a different member name. The public name
        ''' consultaSimples is then used only by the argument-level method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function CredenciadoWS_CredenciadoRNImpl_consultaSimples(ByVal request As ZALRIVO.CredenciadoWS.consultaSimplesRequest) As ZALRIVO.CredenciadoWS.consultaSimplesResponse1 Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function

        ''' <summary>
        ''' Wraps one credenciadoED in a consultaSimplesRequest and returns the single credenciadoED
        ''' from the reply.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED) As ZALRIVO.CredenciadoWS.credenciadoED
            Dim inValue As ZALRIVO.CredenciadoWS.consultaSimplesRequest = New ZALRIVO.CredenciadoWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            ' This cast is required. The public consultaSimples accepts only a credenciadoED, so
            ' the request object can reach CredenciadoWS_CredenciadoRNImpl_consultaSimples only
            ' through the interface.
            Dim retVal As ZALRIVO.CredenciadoWS.consultaSimplesResponse1 = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Implements getNomeAbreviado under a prefixed name, in the same pattern as
        ''' consultaSimples.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function CredenciadoWS_CredenciadoRNImpl_getNomeAbreviado(ByVal request As ZALRIVO.CredenciadoWS.getNomeAbreviadoRequest) As ZALRIVO.CredenciadoWS.getNomeAbreviadoResponse1 Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.getNomeAbreviado
            Return MyBase.Channel.getNomeAbreviado(request)
        End Function

        ''' <summary>
        ''' Returns the string held in the reply's return element, or Nothing when the reply carries
        ''' no such element.
        ''' </summary>
        Public Function getNomeAbreviado(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED) As String
            Dim inValue As ZALRIVO.CredenciadoWS.getNomeAbreviadoRequest = New ZALRIVO.CredenciadoWS.getNomeAbreviadoRequest()
            inValue.arg0 = arg0
            ' The interface call resolves to CredenciadoWS_CredenciadoRNImpl_getNomeAbreviado
            ' through Implements.
            Dim retVal As ZALRIVO.CredenciadoWS.getNomeAbreviadoResponse1 = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).getNomeAbreviado(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Here the message-level method keeps the contract name lista, so both forms are overloads
        ''' told apart by their parameter types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function lista(ByVal request As ZALRIVO.CredenciadoWS.listaRequest) As ZALRIVO.CredenciadoWS.listaResponse Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Builds a listaRequest from the two arguments and returns the array of credenciadoED
        ''' records from the reply.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED, ByVal arg1 As ZALRIVO.CredenciadoWS.propriedadesLista) As ZALRIVO.CredenciadoWS.credenciadoED()
            Dim inValue As ZALRIVO.CredenciadoWS.listaRequest = New ZALRIVO.CredenciadoWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Calling through the interface keeps this overload on the same path as other contract
            ' callers.
            Dim retVal As ZALRIVO.CredenciadoWS.listaResponse = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Prefixed implementation of sListaCodCredenciadoPorRegiao; the public name is used by the
        ''' argument-level method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function CredenciadoWS_CredenciadoRNImpl_sListaCodCredenciadoPorRegiao(ByVal request As ZALRIVO.CredenciadoWS.sListaCodCredenciadoPorRegiaoRequest) As ZALRIVO.CredenciadoWS.sListaCodCredenciadoPorRegiaoResponse Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.sListaCodCredenciadoPorRegiao
            Return MyBase.Channel.sListaCodCredenciadoPorRegiao(request)
        End Function

        ''' <summary>
        ''' Returns the string array decoded from the repeated return elements of the reply.
        ''' </summary>
        Public Function sListaCodCredenciadoPorRegiao(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED) As String()
            Dim inValue As ZALRIVO.CredenciadoWS.sListaCodCredenciadoPorRegiaoRequest = New ZALRIVO.CredenciadoWS.sListaCodCredenciadoPorRegiaoRequest()
            inValue.arg0 = arg0
            ' Reaches the prefixed implementing method through the interface, because the public
            ' method of this name takes a credenciadoED and not a request object.
            Dim retVal As ZALRIVO.CredenciadoWS.sListaCodCredenciadoPorRegiaoResponse = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).sListaCodCredenciadoPorRegiao(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Message-level form of listaPesquisaCredenciado, kept under the contract name as an
        ''' overload of the argument-level form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function listaPesquisaCredenciado(ByVal request As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoRequest) As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoResponse Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.listaPesquisaCredenciado
            Return MyBase.Channel.listaPesquisaCredenciado(request)
        End Function

        ''' <summary>
        ''' Packs arg0 and arg1 into a listaPesquisaCredenciadoRequest and unpacks the credenciadoED
        ''' array from the response.
        ''' </summary>
        Public Function listaPesquisaCredenciado(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED, ByVal arg1 As ZALRIVO.CredenciadoWS.propriedadesLista) As ZALRIVO.CredenciadoWS.credenciadoED()
            Dim inValue As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoRequest = New ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoResponse = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).listaPesquisaCredenciado(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Message-level form of listaPesquisaCredenciadoHistorico, forwarding the request object
        ''' unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function listaPesquisaCredenciadoHistorico(ByVal request As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoHistoricoRequest) As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoHistoricoResponse Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.listaPesquisaCredenciadoHistorico
            Return MyBase.Channel.listaPesquisaCredenciadoHistorico(request)
        End Function

        ''' <summary>
        ''' Argument-level form: it builds the request, calls through the interface and returns the
        ''' reply's array.
        ''' </summary>
        Public Function listaPesquisaCredenciadoHistorico(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED, ByVal arg1 As ZALRIVO.CredenciadoWS.propriedadesLista) As ZALRIVO.CredenciadoWS.credenciadoED()
            Dim inValue As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoHistoricoRequest = New ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoHistoricoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoHistoricoResponse = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).listaPesquisaCredenciadoHistorico(inValue)
            Return retVal.[return]
        End Function

        ''' <summary>
        ''' Message-level form of listaPesquisaCredenciadoProcessoAdministrativo; the request is
        ''' sent as given.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function listaPesquisaCredenciadoProcessoAdministrativo(ByVal request As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoProcessoAdministrativoRequest) As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoProcessoAdministrativoResponse Implements ZALRIVO.CredenciadoWS.CredenciadoRNImpl.listaPesquisaCredenciadoProcessoAdministrativo
            Return MyBase.Channel.listaPesquisaCredenciadoProcessoAdministrativo(request)
        End Function

        ''' <summary>
        ''' Argument-level form: it builds the request from arg0 and arg1 and returns the
        ''' credenciadoED array.
        ''' </summary>
        Public Function listaPesquisaCredenciadoProcessoAdministrativo(ByVal arg0 As ZALRIVO.CredenciadoWS.credenciadoED, ByVal arg1 As ZALRIVO.CredenciadoWS.propriedadesLista) As ZALRIVO.CredenciadoWS.credenciadoED()
            Dim inValue As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoProcessoAdministrativoRequest = New ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoProcessoAdministrativoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CredenciadoWS.listaPesquisaCredenciadoProcessoAdministrativoResponse = CType(Me, ZALRIVO.CredenciadoWS.CredenciadoRNImpl).listaPesquisaCredenciadoProcessoAdministrativo(inValue)
            ' Only the return member is handed back; the rest of the response message is discarded
            ' once this method returns.
            Return retVal.[return]
        End Function
    End Class
End Namespace
